<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox108 = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox155 = New System.Windows.Forms.PictureBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox154 = New System.Windows.Forms.PictureBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.PictureBox104 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.PictureBox153 = New System.Windows.Forms.PictureBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PictureBox143 = New System.Windows.Forms.PictureBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.PictureBox147 = New System.Windows.Forms.PictureBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PictureBox105 = New System.Windows.Forms.PictureBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.PictureBox101 = New System.Windows.Forms.PictureBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.PictureBox103 = New System.Windows.Forms.PictureBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.PictureBox114 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.PictureBox112 = New System.Windows.Forms.PictureBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.PictureBox110 = New System.Windows.Forms.PictureBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.PictureBox99 = New System.Windows.Forms.PictureBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.PictureBox111 = New System.Windows.Forms.PictureBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox131 = New System.Windows.Forms.PictureBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.PictureBox158 = New System.Windows.Forms.PictureBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.PictureBox117 = New System.Windows.Forms.PictureBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PictureBox172 = New System.Windows.Forms.PictureBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.PictureBox168 = New System.Windows.Forms.PictureBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.PictureBox176 = New System.Windows.Forms.PictureBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.PictureBox193 = New System.Windows.Forms.PictureBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.PictureBox165 = New System.Windows.Forms.PictureBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.PictureBox160 = New System.Windows.Forms.PictureBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.PictureBox137 = New System.Windows.Forms.PictureBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.PictureBox119 = New System.Windows.Forms.PictureBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.PictureBox129 = New System.Windows.Forms.PictureBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.PictureBox124 = New System.Windows.Forms.PictureBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.PictureBox121 = New System.Windows.Forms.PictureBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.PictureBox140 = New System.Windows.Forms.PictureBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.PictureBox151 = New System.Windows.Forms.PictureBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.PictureBox152 = New System.Windows.Forms.PictureBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.PictureBox162 = New System.Windows.Forms.PictureBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.PictureBox133 = New System.Windows.Forms.PictureBox()
        Me.PictureBox156 = New System.Windows.Forms.PictureBox()
        Me.PictureBox157 = New System.Windows.Forms.PictureBox()
        Me.PictureBox159 = New System.Windows.Forms.PictureBox()
        Me.PictureBox161 = New System.Windows.Forms.PictureBox()
        Me.PictureBox163 = New System.Windows.Forms.PictureBox()
        Me.PictureBox164 = New System.Windows.Forms.PictureBox()
        Me.PictureBox166 = New System.Windows.Forms.PictureBox()
        Me.PictureBox167 = New System.Windows.Forms.PictureBox()
        Me.PictureBox169 = New System.Windows.Forms.PictureBox()
        Me.PictureBox170 = New System.Windows.Forms.PictureBox()
        Me.PictureBox171 = New System.Windows.Forms.PictureBox()
        Me.PictureBox173 = New System.Windows.Forms.PictureBox()
        Me.PictureBox174 = New System.Windows.Forms.PictureBox()
        Me.PictureBox175 = New System.Windows.Forms.PictureBox()
        Me.PictureBox177 = New System.Windows.Forms.PictureBox()
        Me.PictureBox178 = New System.Windows.Forms.PictureBox()
        Me.PictureBox179 = New System.Windows.Forms.PictureBox()
        Me.PictureBox180 = New System.Windows.Forms.PictureBox()
        Me.PictureBox181 = New System.Windows.Forms.PictureBox()
        Me.PictureBox182 = New System.Windows.Forms.PictureBox()
        Me.PictureBox183 = New System.Windows.Forms.PictureBox()
        Me.PictureBox184 = New System.Windows.Forms.PictureBox()
        Me.PictureBox185 = New System.Windows.Forms.PictureBox()
        Me.PictureBox186 = New System.Windows.Forms.PictureBox()
        Me.PictureBox187 = New System.Windows.Forms.PictureBox()
        Me.PictureBox188 = New System.Windows.Forms.PictureBox()
        Me.PictureBox189 = New System.Windows.Forms.PictureBox()
        Me.PictureBox190 = New System.Windows.Forms.PictureBox()
        Me.PictureBox191 = New System.Windows.Forms.PictureBox()
        Me.PictureBox192 = New System.Windows.Forms.PictureBox()
        Me.PictureBox194 = New System.Windows.Forms.PictureBox()
        Me.PictureBox195 = New System.Windows.Forms.PictureBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.PictureBox136 = New System.Windows.Forms.PictureBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.PictureBox150 = New System.Windows.Forms.PictureBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.PictureBox149 = New System.Windows.Forms.PictureBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.PictureBox148 = New System.Windows.Forms.PictureBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.PictureBox145 = New System.Windows.Forms.PictureBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.PictureBox144 = New System.Windows.Forms.PictureBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.PictureBox146 = New System.Windows.Forms.PictureBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PictureBox122 = New System.Windows.Forms.PictureBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.PictureBox142 = New System.Windows.Forms.PictureBox()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox116 = New System.Windows.Forms.PictureBox()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(116, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(660, 430)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.PictureBox108)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.PictureBox19)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.PictureBox7)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.PictureBox9)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.PictureBox11)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.PictureBox17)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.PictureBox13)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.PictureBox15)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.PictureBox21)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.PictureBox23)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(652, 404)
        Me.TabPage1.Text = "采购管理"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox1.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(36, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "采购申请单"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox3.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(142, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "采购询价"
        '
        'PictureBox108
        '
        Me.PictureBox108.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox108.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(236, 66)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "供应商选择"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox19.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(342, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "采购合同"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox5.Location = New System.Drawing.Point(442, 12)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(442, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "采购订单"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox7.Location = New System.Drawing.Point(542, 12)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(542, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "采购到货"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox9.Location = New System.Drawing.Point(42, 98)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(42, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "采购退货"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox11.Location = New System.Drawing.Point(142, 98)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(154, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "入库"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox17.Location = New System.Drawing.Point(242, 98)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(248, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "预付单"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox13.Location = New System.Drawing.Point(342, 98)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(348, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "应付单"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox15.Location = New System.Drawing.Point(442, 98)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(448, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "付款单"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox21.Location = New System.Drawing.Point(542, 98)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(548, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "退款单"
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox23.Location = New System.Drawing.Point(42, 184)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(42, 238)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "库存报表"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox25)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.PictureBox27)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.PictureBox31)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.PictureBox33)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.PictureBox29)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.PictureBox35)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.PictureBox37)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.PictureBox39)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(652, 404)
        Me.TabPage2.Text = "仓库管理"
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox25.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(54, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "入库"
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox27.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(154, 66)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "出库"
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox31.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(254, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "转库"
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox33.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(354, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "盘点"
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox29.Location = New System.Drawing.Point(442, 12)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(454, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "库存"
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox35.Location = New System.Drawing.Point(542, 12)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(542, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "库存警告"
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox37.Location = New System.Drawing.Point(42, 98)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(42, 152)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "库存报表"
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox39.Location = New System.Drawing.Point(142, 98)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(142, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "物品信息"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox49)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.PictureBox47)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.PictureBox51)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.PictureBox155)
        Me.TabPage3.Controls.Add(Me.Label101)
        Me.TabPage3.Controls.Add(Me.PictureBox43)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.PictureBox45)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.PictureBox53)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.PictureBox55)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.PictureBox41)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.PictureBox57)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.PictureBox59)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.PictureBox154)
        Me.TabPage3.Controls.Add(Me.Label100)
        Me.TabPage3.Controls.Add(Me.PictureBox104)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.PictureBox75)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(652, 404)
        Me.TabPage3.Text = "财务管理"
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox49.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(48, 66)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "应付单"
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox47.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(148, 66)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "预付单"
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox51.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(248, 66)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "付款单"
        '
        'PictureBox155
        '
        Me.PictureBox155.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox155.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox155.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(348, 66)
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "退款单"
        '
        'PictureBox43
        '
        Me.PictureBox43.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox43.Location = New System.Drawing.Point(442, 12)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(448, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "费用单"
        '
        'PictureBox45
        '
        Me.PictureBox45.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox45.Location = New System.Drawing.Point(542, 12)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(548, 66)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "收入单"
        '
        'PictureBox53
        '
        Me.PictureBox53.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox53.Location = New System.Drawing.Point(42, 98)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(42, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "直接入账"
        '
        'PictureBox55
        '
        Me.PictureBox55.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox55.Location = New System.Drawing.Point(142, 98)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(142, 152)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "户间转账"
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox41.Location = New System.Drawing.Point(242, 98)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(242, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "现金银行"
        '
        'PictureBox57
        '
        Me.PictureBox57.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox57.Location = New System.Drawing.Point(342, 98)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(342, 152)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "充值记录"
        '
        'PictureBox59
        '
        Me.PictureBox59.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox59.Location = New System.Drawing.Point(442, 98)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(442, 152)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "预存付款"
        '
        'PictureBox154
        '
        Me.PictureBox154.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox154.Location = New System.Drawing.Point(542, 98)
        Me.PictureBox154.Name = "PictureBox154"
        Me.PictureBox154.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox154.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(542, 152)
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "消费记录"
        '
        'PictureBox104
        '
        Me.PictureBox104.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox104.Location = New System.Drawing.Point(42, 184)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(54, 238)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "发票"
        '
        'PictureBox75
        '
        Me.PictureBox75.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox75.Location = New System.Drawing.Point(142, 184)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PictureBox68)
        Me.TabPage4.Controls.Add(Me.PictureBox66)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(652, 404)
        Me.TabPage4.Text = "销售管理"
        '
        'PictureBox68
        '
        Me.PictureBox68.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox68.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox66
        '
        Me.PictureBox66.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox66.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox72)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.PictureBox74)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.PictureBox76)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.PictureBox78)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.PictureBox80)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.PictureBox90)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.PictureBox153)
        Me.TabPage5.Controls.Add(Me.Label99)
        Me.TabPage5.Controls.Add(Me.PictureBox92)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.PictureBox94)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.PictureBox96)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.PictureBox84)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.PictureBox86)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.PictureBox88)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.PictureBox82)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(652, 404)
        Me.TabPage5.Text = "基础信息"
        '
        'PictureBox72
        '
        Me.PictureBox72.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox72.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(42, 66)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "员工信息"
        '
        'PictureBox74
        '
        Me.PictureBox74.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox74.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(136, 66)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "供应商信息"
        '
        'PictureBox76
        '
        Me.PictureBox76.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox76.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(242, 66)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "部门信息"
        '
        'PictureBox78
        '
        Me.PictureBox78.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox78.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(342, 66)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "物品信息"
        '
        'PictureBox80
        '
        Me.PictureBox80.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox80.Location = New System.Drawing.Point(442, 12)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(442, 66)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "仓库信息"
        '
        'PictureBox90
        '
        Me.PictureBox90.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox90.Location = New System.Drawing.Point(542, 12)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(542, 66)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "账户信息"
        '
        'PictureBox153
        '
        Me.PictureBox153.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox153.Location = New System.Drawing.Point(42, 98)
        Me.PictureBox153.Name = "PictureBox153"
        Me.PictureBox153.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox153.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(42, 152)
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "计量单位"
        '
        'PictureBox92
        '
        Me.PictureBox92.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox92.Location = New System.Drawing.Point(142, 98)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(136, 152)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "供应商类型"
        '
        'PictureBox94
        '
        Me.PictureBox94.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox94.Location = New System.Drawing.Point(242, 98)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(236, 152)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "供应商级别"
        '
        'PictureBox96
        '
        Me.PictureBox96.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox96.Location = New System.Drawing.Point(342, 98)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(336, 152)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "供应商来源"
        '
        'PictureBox84
        '
        Me.PictureBox84.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox84.Location = New System.Drawing.Point(442, 98)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(442, 152)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "采购类型"
        '
        'PictureBox86
        '
        Me.PictureBox86.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox86.Location = New System.Drawing.Point(542, 98)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(542, 152)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "退货方式"
        '
        'PictureBox88
        '
        Me.PictureBox88.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox88.Location = New System.Drawing.Point(42, 184)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(42, 238)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "退货原因"
        '
        'PictureBox82
        '
        Me.PictureBox82.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox82.Location = New System.Drawing.Point(142, 184)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(142, 238)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "付款方式"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.PictureBox102)
        Me.TabPage6.Controls.Add(Me.Label50)
        Me.TabPage6.Controls.Add(Me.PictureBox143)
        Me.TabPage6.Controls.Add(Me.Label89)
        Me.TabPage6.Controls.Add(Me.PictureBox147)
        Me.TabPage6.Controls.Add(Me.Label93)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(652, 404)
        Me.TabPage6.Text = "系统设置"
        '
        'PictureBox102
        '
        Me.PictureBox102.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox102.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(42, 66)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "权限设置"
        '
        'PictureBox143
        '
        Me.PictureBox143.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox143.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox143.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(166, 66)
        Me.Label89.Name = "Label89"
        '
        'PictureBox147
        '
        Me.PictureBox147.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox147.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox147.Name = "PictureBox147"
        Me.PictureBox147.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox147.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(266, 66)
        Me.Label93.Name = "Label93"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.PictureBox79)
        Me.TabPage7.Controls.Add(Me.Label54)
        Me.TabPage7.Controls.Add(Me.PictureBox81)
        Me.TabPage7.Controls.Add(Me.Label55)
        Me.TabPage7.Controls.Add(Me.PictureBox89)
        Me.TabPage7.Controls.Add(Me.Label59)
        Me.TabPage7.Controls.Add(Me.PictureBox105)
        Me.TabPage7.Controls.Add(Me.Label67)
        Me.TabPage7.Controls.Add(Me.PictureBox101)
        Me.TabPage7.Controls.Add(Me.Label65)
        Me.TabPage7.Controls.Add(Me.PictureBox103)
        Me.TabPage7.Controls.Add(Me.Label62)
        Me.TabPage7.Controls.Add(Me.PictureBox97)
        Me.TabPage7.Controls.Add(Me.Label63)
        Me.TabPage7.Controls.Add(Me.PictureBox114)
        Me.TabPage7.Controls.Add(Me.Label73)
        Me.TabPage7.Controls.Add(Me.PictureBox112)
        Me.TabPage7.Controls.Add(Me.Label71)
        Me.TabPage7.Controls.Add(Me.PictureBox110)
        Me.TabPage7.Controls.Add(Me.Label69)
        Me.TabPage7.Controls.Add(Me.PictureBox99)
        Me.TabPage7.Controls.Add(Me.Label64)
        Me.TabPage7.Controls.Add(Me.PictureBox111)
        Me.TabPage7.Controls.Add(Me.Label68)
        Me.TabPage7.Controls.Add(Me.PictureBox91)
        Me.TabPage7.Controls.Add(Me.Label60)
        Me.TabPage7.Controls.Add(Me.PictureBox93)
        Me.TabPage7.Controls.Add(Me.Label61)
        Me.TabPage7.Controls.Add(Me.PictureBox87)
        Me.TabPage7.Controls.Add(Me.PictureBox95)
        Me.TabPage7.Controls.Add(Me.PictureBox113)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(652, 404)
        Me.TabPage7.Text = "报表汇总"
        '
        'PictureBox79
        '
        Me.PictureBox79.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox79.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(36, 66)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "采购汇总表"
        '
        'PictureBox81
        '
        Me.PictureBox81.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox81.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(142, 66)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "到货汇总"
        '
        'PictureBox89
        '
        Me.PictureBox89.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox89.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(236, 66)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "入库汇总表"
        '
        'PictureBox105
        '
        Me.PictureBox105.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox105.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(336, 66)
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "出库汇总表"
        '
        'PictureBox101
        '
        Me.PictureBox101.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox101.Location = New System.Drawing.Point(442, 12)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(442, 66)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "退货汇总"
        '
        'PictureBox103
        '
        Me.PictureBox103.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox103.Location = New System.Drawing.Point(542, 12)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(536, 66)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "货品汇总表"
        '
        'PictureBox97
        '
        Me.PictureBox97.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox97.Location = New System.Drawing.Point(42, 98)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(42, 152)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "应付汇总"
        '
        'PictureBox114
        '
        Me.PictureBox114.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox114.Location = New System.Drawing.Point(142, 98)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(130, 152)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "当日经营查看"
        '
        'PictureBox112
        '
        Me.PictureBox112.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox112.Location = New System.Drawing.Point(242, 98)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(236, 152)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "付款汇总表"
        '
        'PictureBox110
        '
        Me.PictureBox110.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox110.Location = New System.Drawing.Point(342, 98)
        Me.PictureBox110.Name = "PictureBox110"
        Me.PictureBox110.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(342, 152)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "退款汇总"
        '
        'PictureBox99
        '
        Me.PictureBox99.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox99.Location = New System.Drawing.Point(442, 98)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(436, 152)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "费用汇总表"
        '
        'PictureBox111
        '
        Me.PictureBox111.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox111.Location = New System.Drawing.Point(542, 98)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(536, 152)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "收款汇总表"
        '
        'PictureBox91
        '
        Me.PictureBox91.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox91.Location = New System.Drawing.Point(42, 184)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(30, 238)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "当月经营查看"
        '
        'PictureBox93
        '
        Me.PictureBox93.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox93.Location = New System.Drawing.Point(142, 184)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(130, 238)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "年度经营查看"
        '
        'PictureBox87
        '
        Me.PictureBox87.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox87.Location = New System.Drawing.Point(242, 184)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox95
        '
        Me.PictureBox95.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox95.Location = New System.Drawing.Point(342, 184)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox113
        '
        Me.PictureBox113.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox113.Location = New System.Drawing.Point(442, 184)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.PictureBox131)
        Me.TabPage8.Controls.Add(Me.Label79)
        Me.TabPage8.Controls.Add(Me.PictureBox158)
        Me.TabPage8.Controls.Add(Me.Label102)
        Me.TabPage8.Controls.Add(Me.PictureBox117)
        Me.TabPage8.Controls.Add(Me.Label74)
        Me.TabPage8.Controls.Add(Me.PictureBox172)
        Me.TabPage8.Controls.Add(Me.Label108)
        Me.TabPage8.Controls.Add(Me.PictureBox168)
        Me.TabPage8.Controls.Add(Me.Label107)
        Me.TabPage8.Controls.Add(Me.PictureBox176)
        Me.TabPage8.Controls.Add(Me.Label106)
        Me.TabPage8.Controls.Add(Me.PictureBox193)
        Me.TabPage8.Controls.Add(Me.Label120)
        Me.TabPage8.Controls.Add(Me.PictureBox165)
        Me.TabPage8.Controls.Add(Me.Label105)
        Me.TabPage8.Controls.Add(Me.PictureBox160)
        Me.TabPage8.Controls.Add(Me.Label103)
        Me.TabPage8.Controls.Add(Me.PictureBox137)
        Me.TabPage8.Controls.Add(Me.Label83)
        Me.TabPage8.Controls.Add(Me.PictureBox119)
        Me.TabPage8.Controls.Add(Me.Label75)
        Me.TabPage8.Controls.Add(Me.PictureBox129)
        Me.TabPage8.Controls.Add(Me.Label82)
        Me.TabPage8.Controls.Add(Me.PictureBox124)
        Me.TabPage8.Controls.Add(Me.Label77)
        Me.TabPage8.Controls.Add(Me.PictureBox121)
        Me.TabPage8.Controls.Add(Me.Label76)
        Me.TabPage8.Controls.Add(Me.PictureBox140)
        Me.TabPage8.Controls.Add(Me.Label85)
        Me.TabPage8.Controls.Add(Me.PictureBox151)
        Me.TabPage8.Controls.Add(Me.Label97)
        Me.TabPage8.Controls.Add(Me.PictureBox152)
        Me.TabPage8.Controls.Add(Me.Label98)
        Me.TabPage8.Controls.Add(Me.PictureBox162)
        Me.TabPage8.Controls.Add(Me.Label104)
        Me.TabPage8.Controls.Add(Me.PictureBox133)
        Me.TabPage8.Controls.Add(Me.PictureBox156)
        Me.TabPage8.Controls.Add(Me.PictureBox157)
        Me.TabPage8.Controls.Add(Me.PictureBox159)
        Me.TabPage8.Controls.Add(Me.PictureBox161)
        Me.TabPage8.Controls.Add(Me.PictureBox163)
        Me.TabPage8.Controls.Add(Me.PictureBox164)
        Me.TabPage8.Controls.Add(Me.PictureBox166)
        Me.TabPage8.Controls.Add(Me.PictureBox167)
        Me.TabPage8.Controls.Add(Me.PictureBox169)
        Me.TabPage8.Controls.Add(Me.PictureBox170)
        Me.TabPage8.Controls.Add(Me.PictureBox171)
        Me.TabPage8.Controls.Add(Me.PictureBox173)
        Me.TabPage8.Controls.Add(Me.PictureBox174)
        Me.TabPage8.Controls.Add(Me.PictureBox175)
        Me.TabPage8.Controls.Add(Me.PictureBox177)
        Me.TabPage8.Controls.Add(Me.PictureBox178)
        Me.TabPage8.Controls.Add(Me.PictureBox179)
        Me.TabPage8.Controls.Add(Me.PictureBox180)
        Me.TabPage8.Controls.Add(Me.PictureBox181)
        Me.TabPage8.Controls.Add(Me.PictureBox182)
        Me.TabPage8.Controls.Add(Me.PictureBox183)
        Me.TabPage8.Controls.Add(Me.PictureBox184)
        Me.TabPage8.Controls.Add(Me.PictureBox185)
        Me.TabPage8.Controls.Add(Me.PictureBox186)
        Me.TabPage8.Controls.Add(Me.PictureBox187)
        Me.TabPage8.Controls.Add(Me.PictureBox188)
        Me.TabPage8.Controls.Add(Me.PictureBox189)
        Me.TabPage8.Controls.Add(Me.PictureBox190)
        Me.TabPage8.Controls.Add(Me.PictureBox191)
        Me.TabPage8.Controls.Add(Me.PictureBox192)
        Me.TabPage8.Controls.Add(Me.PictureBox194)
        Me.TabPage8.Controls.Add(Me.PictureBox195)
        Me.TabPage8.Controls.Add(Me.Label109)
        Me.TabPage8.Controls.Add(Me.Label110)
        Me.TabPage8.Controls.Add(Me.Label112)
        Me.TabPage8.Controls.Add(Me.Label113)
        Me.TabPage8.Controls.Add(Me.Label116)
        Me.TabPage8.Controls.Add(Me.Label119)
        Me.TabPage8.Controls.Add(Me.Label121)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(652, 404)
        Me.TabPage8.Text = "业务功能"
        '
        'PictureBox131
        '
        Me.PictureBox131.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox131.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox131.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(42, 66)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "新增客户"
        '
        'PictureBox158
        '
        Me.PictureBox158.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox158.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox158.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(142, 66)
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "租赁管理"
        '
        'PictureBox117
        '
        Me.PictureBox117.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox117.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(254, 66)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "租入"
        '
        'PictureBox172
        '
        Me.PictureBox172.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox172.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox172.Name = "PictureBox172"
        Me.PictureBox172.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox172.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(342, 66)
        Me.Label108.Name = "Label108"
        Me.Label108.Text = "材料报停"
        '
        'PictureBox168
        '
        Me.PictureBox168.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox168.Location = New System.Drawing.Point(442, 12)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox168.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(442, 66)
        Me.Label107.Name = "Label107"
        Me.Label107.Text = "丢失赔偿"
        '
        'PictureBox176
        '
        Me.PictureBox176.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox176.Location = New System.Drawing.Point(542, 12)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox176.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(542, 66)
        Me.Label106.Name = "Label106"
        Me.Label106.Text = "设备更换"
        '
        'PictureBox193
        '
        Me.PictureBox193.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox193.Location = New System.Drawing.Point(42, 98)
        Me.PictureBox193.Name = "PictureBox193"
        Me.PictureBox193.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox193.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(42, 152)
        Me.Label120.Name = "Label120"
        Me.Label120.Text = "归还清点"
        '
        'PictureBox165
        '
        Me.PictureBox165.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox165.Location = New System.Drawing.Point(142, 98)
        Me.PictureBox165.Name = "PictureBox165"
        Me.PictureBox165.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox165.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(142, 152)
        Me.Label105.Name = "Label105"
        Me.Label105.Text = "合同完成"
        '
        'PictureBox160
        '
        Me.PictureBox160.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox160.Location = New System.Drawing.Point(242, 98)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox160.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(254, 152)
        Me.Label103.Name = "Label103"
        Me.Label103.Text = "归还"
        '
        'PictureBox137
        '
        Me.PictureBox137.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox137.Location = New System.Drawing.Point(342, 98)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox137.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(348, 152)
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "结算单"
        '
        'PictureBox119
        '
        Me.PictureBox119.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox119.Location = New System.Drawing.Point(442, 98)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(418, 152)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "设备使用环境测评"
        '
        'PictureBox129
        '
        Me.PictureBox129.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox129.Location = New System.Drawing.Point(542, 98)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox129.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(542, 152)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "维修保养"
        '
        'PictureBox124
        '
        Me.PictureBox124.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox124.Location = New System.Drawing.Point(42, 184)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox124.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(42, 238)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "会员投诉"
        '
        'PictureBox121
        '
        Me.PictureBox121.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox121.Location = New System.Drawing.Point(142, 184)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox121.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(154, 238)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "索赔"
        '
        'PictureBox140
        '
        Me.PictureBox140.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox140.Location = New System.Drawing.Point(242, 184)
        Me.PictureBox140.Name = "PictureBox140"
        Me.PictureBox140.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox140.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(242, 238)
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "会员联系"
        '
        'PictureBox151
        '
        Me.PictureBox151.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox151.Location = New System.Drawing.Point(342, 184)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox151.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(366, 238)
        Me.Label97.Name = "Label97"
        '
        'PictureBox152
        '
        Me.PictureBox152.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox152.Location = New System.Drawing.Point(442, 184)
        Me.PictureBox152.Name = "PictureBox152"
        Me.PictureBox152.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox152.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(466, 238)
        Me.Label98.Name = "Label98"
        '
        'PictureBox162
        '
        Me.PictureBox162.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox162.Location = New System.Drawing.Point(542, 184)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox162.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(566, 238)
        Me.Label104.Name = "Label104"
        '
        'PictureBox133
        '
        Me.PictureBox133.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox133.Location = New System.Drawing.Point(16, 270)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox133.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox156
        '
        Me.PictureBox156.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox156.Location = New System.Drawing.Point(60, 270)
        Me.PictureBox156.Name = "PictureBox156"
        Me.PictureBox156.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox156.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox157
        '
        Me.PictureBox157.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox157.Location = New System.Drawing.Point(104, 270)
        Me.PictureBox157.Name = "PictureBox157"
        Me.PictureBox157.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox157.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox159
        '
        Me.PictureBox159.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox159.Location = New System.Drawing.Point(148, 270)
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox159.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox161
        '
        Me.PictureBox161.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox161.Location = New System.Drawing.Point(192, 270)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox161.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox163
        '
        Me.PictureBox163.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox163.Location = New System.Drawing.Point(236, 270)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox163.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox164
        '
        Me.PictureBox164.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox164.Location = New System.Drawing.Point(280, 270)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox164.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox166
        '
        Me.PictureBox166.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox166.Location = New System.Drawing.Point(324, 270)
        Me.PictureBox166.Name = "PictureBox166"
        Me.PictureBox166.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox166.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox167
        '
        Me.PictureBox167.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox167.Location = New System.Drawing.Point(368, 270)
        Me.PictureBox167.Name = "PictureBox167"
        Me.PictureBox167.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox167.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox169
        '
        Me.PictureBox169.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox169.Location = New System.Drawing.Point(412, 270)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox169.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox170
        '
        Me.PictureBox170.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox170.Location = New System.Drawing.Point(456, 270)
        Me.PictureBox170.Name = "PictureBox170"
        Me.PictureBox170.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox170.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox171
        '
        Me.PictureBox171.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox171.Location = New System.Drawing.Point(500, 270)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox171.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox173
        '
        Me.PictureBox173.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox173.Location = New System.Drawing.Point(544, 270)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox173.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox174
        '
        Me.PictureBox174.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox174.Location = New System.Drawing.Point(588, 270)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox174.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox175
        '
        Me.PictureBox175.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox175.Location = New System.Drawing.Point(16, 300)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox175.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox177
        '
        Me.PictureBox177.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox177.Location = New System.Drawing.Point(60, 300)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox177.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox178
        '
        Me.PictureBox178.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox178.Location = New System.Drawing.Point(104, 300)
        Me.PictureBox178.Name = "PictureBox178"
        Me.PictureBox178.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox178.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox179
        '
        Me.PictureBox179.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox179.Location = New System.Drawing.Point(148, 300)
        Me.PictureBox179.Name = "PictureBox179"
        Me.PictureBox179.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox179.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox180
        '
        Me.PictureBox180.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox180.Location = New System.Drawing.Point(192, 300)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox180.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox181
        '
        Me.PictureBox181.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox181.Location = New System.Drawing.Point(236, 300)
        Me.PictureBox181.Name = "PictureBox181"
        Me.PictureBox181.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox181.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox182
        '
        Me.PictureBox182.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox182.Location = New System.Drawing.Point(280, 300)
        Me.PictureBox182.Name = "PictureBox182"
        Me.PictureBox182.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox182.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox183
        '
        Me.PictureBox183.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox183.Location = New System.Drawing.Point(324, 300)
        Me.PictureBox183.Name = "PictureBox183"
        Me.PictureBox183.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox183.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox184
        '
        Me.PictureBox184.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox184.Location = New System.Drawing.Point(368, 300)
        Me.PictureBox184.Name = "PictureBox184"
        Me.PictureBox184.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox184.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox185
        '
        Me.PictureBox185.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox185.Location = New System.Drawing.Point(412, 300)
        Me.PictureBox185.Name = "PictureBox185"
        Me.PictureBox185.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox185.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox186
        '
        Me.PictureBox186.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox186.Location = New System.Drawing.Point(456, 300)
        Me.PictureBox186.Name = "PictureBox186"
        Me.PictureBox186.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox186.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox187
        '
        Me.PictureBox187.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox187.Location = New System.Drawing.Point(500, 300)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox187.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox188
        '
        Me.PictureBox188.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox188.Location = New System.Drawing.Point(544, 300)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox188.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox189
        '
        Me.PictureBox189.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox189.Location = New System.Drawing.Point(588, 300)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox189.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox190
        '
        Me.PictureBox190.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox190.Location = New System.Drawing.Point(16, 330)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox190.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox191
        '
        Me.PictureBox191.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox191.Location = New System.Drawing.Point(60, 330)
        Me.PictureBox191.Name = "PictureBox191"
        Me.PictureBox191.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox191.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox192
        '
        Me.PictureBox192.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox192.Location = New System.Drawing.Point(104, 330)
        Me.PictureBox192.Name = "PictureBox192"
        Me.PictureBox192.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox192.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox194
        '
        Me.PictureBox194.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox194.Location = New System.Drawing.Point(148, 330)
        Me.PictureBox194.Name = "PictureBox194"
        Me.PictureBox194.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox194.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox195
        '
        Me.PictureBox195.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox195.Location = New System.Drawing.Point(192, 330)
        Me.PictureBox195.Name = "PictureBox195"
        Me.PictureBox195.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox195.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(16, 360)
        Me.Label109.Name = "Label109"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(104, 360)
        Me.Label110.Name = "Label110"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(192, 360)
        Me.Label112.Name = "Label112"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(280, 360)
        Me.Label113.Name = "Label113"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(368, 360)
        Me.Label116.Name = "Label116"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(456, 360)
        Me.Label119.Name = "Label119"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(544, 360)
        Me.Label121.Name = "Label121"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.PictureBox136)
        Me.TabPage9.Controls.Add(Me.Label87)
        Me.TabPage9.Controls.Add(Me.PictureBox150)
        Me.TabPage9.Controls.Add(Me.Label96)
        Me.TabPage9.Controls.Add(Me.PictureBox149)
        Me.TabPage9.Controls.Add(Me.Label95)
        Me.TabPage9.Controls.Add(Me.PictureBox148)
        Me.TabPage9.Controls.Add(Me.Label94)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(652, 404)
        Me.TabPage9.Text = "测试"
        '
        'PictureBox136
        '
        Me.PictureBox136.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox136.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox136.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(42, 66)
        Me.Label87.Name = "Label87"
        Me.Label87.Text = "会员充值"
        '
        'PictureBox150
        '
        Me.PictureBox150.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox150.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox150.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(142, 66)
        Me.Label96.Name = "Label96"
        Me.Label96.Text = "会员结算"
        '
        'PictureBox149
        '
        Me.PictureBox149.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox149.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox149.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(242, 66)
        Me.Label95.Name = "Label95"
        Me.Label95.Text = "积分管理"
        '
        'PictureBox148
        '
        Me.PictureBox148.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox148.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox148.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(342, 66)
        Me.Label94.Name = "Label94"
        Me.Label94.Text = "积分兑换"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.PictureBox145)
        Me.TabPage10.Controls.Add(Me.Label91)
        Me.TabPage10.Controls.Add(Me.PictureBox144)
        Me.TabPage10.Controls.Add(Me.Label90)
        Me.TabPage10.Controls.Add(Me.PictureBox146)
        Me.TabPage10.Controls.Add(Me.Label92)
        Me.TabPage10.Controls.Add(Me.PictureBox70)
        Me.TabPage10.Controls.Add(Me.Label51)
        Me.TabPage10.Controls.Add(Me.PictureBox67)
        Me.TabPage10.Controls.Add(Me.Label34)
        Me.TabPage10.Controls.Add(Me.PictureBox44)
        Me.TabPage10.Controls.Add(Me.Label31)
        Me.TabPage10.Controls.Add(Me.PictureBox122)
        Me.TabPage10.Controls.Add(Me.Label86)
        Me.TabPage10.Controls.Add(Me.PictureBox142)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(652, 404)
        Me.TabPage10.Text = "系统管理"
        '
        'PictureBox145
        '
        Me.PictureBox145.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox145.Location = New System.Drawing.Point(42, 12)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox145.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(42, 66)
        Me.Label91.Name = "Label91"
        Me.Label91.Text = "产品设置"
        '
        'PictureBox144
        '
        Me.PictureBox144.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox144.Location = New System.Drawing.Point(142, 12)
        Me.PictureBox144.Name = "PictureBox144"
        Me.PictureBox144.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox144.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(142, 66)
        Me.Label90.Name = "Label90"
        Me.Label90.Text = "客户类别"
        '
        'PictureBox146
        '
        Me.PictureBox146.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox146.Location = New System.Drawing.Point(242, 12)
        Me.PictureBox146.Name = "PictureBox146"
        Me.PictureBox146.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox146.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(242, 66)
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "服务内容"
        '
        'PictureBox70
        '
        Me.PictureBox70.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox70.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(336, 66)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "积分转换率"
        '
        'PictureBox67
        '
        Me.PictureBox67.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox67.Location = New System.Drawing.Point(442, 12)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(466, 66)
        Me.Label34.Name = "Label34"
        '
        'PictureBox44
        '
        Me.PictureBox44.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox44.Location = New System.Drawing.Point(542, 12)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(542, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "遗失换卡"
        '
        'PictureBox122
        '
        Me.PictureBox122.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox122.Location = New System.Drawing.Point(42, 98)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(42, 152)
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "短信设置"
        '
        'PictureBox142
        '
        Me.PictureBox142.Image = Global.drabeDex.My.Resources.Resources.Documents
        Me.PictureBox142.Location = New System.Drawing.Point(142, 98)
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox142.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox60
        '
        Me.PictureBox60.Image = Global.drabeDex.My.Resources.Resources.ywgna
        Me.PictureBox60.Location = New System.Drawing.Point(8, 10)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox64
        '
        Me.PictureBox64.Image = Global.drabeDex.My.Resources.Resources.jcxxa
        Me.PictureBox64.Location = New System.Drawing.Point(8, 52)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.drabeDex.My.Resources.Resources.cggla
        Me.PictureBox4.Location = New System.Drawing.Point(8, 94)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox61
        '
        Me.PictureBox61.Image = Global.drabeDex.My.Resources.Resources.kcgla
        Me.PictureBox61.Location = New System.Drawing.Point(8, 136)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox71
        '
        Me.PictureBox71.Image = Global.drabeDex.My.Resources.Resources.lsgla
        Me.PictureBox71.Location = New System.Drawing.Point(8, 178)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox63
        '
        Me.PictureBox63.Image = Global.drabeDex.My.Resources.Resources.cwgla
        Me.PictureBox63.Location = New System.Drawing.Point(8, 220)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox58
        '
        Me.PictureBox58.Image = Global.drabeDex.My.Resources.Resources.bbhza
        Me.PictureBox58.Location = New System.Drawing.Point(8, 262)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox116
        '
        Me.PictureBox116.Image = Global.drabeDex.My.Resources.Resources.xtgla
        Me.PictureBox116.Location = New System.Drawing.Point(8, 304)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox65
        '
        Me.PictureBox65.Image = Global.drabeDex.My.Resources.Resources.xtsza
        Me.PictureBox65.Location = New System.Drawing.Point(8, 346)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox69
        '
        Me.PictureBox69.Image = Global.drabeDex.My.Resources.Resources.htgla
        Me.PictureBox69.Location = New System.Drawing.Point(8, 388)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(100, 36)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 438)
        Me.Controls.Add(Me.PictureBox60)
        Me.Controls.Add(Me.PictureBox64)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox61)
        Me.Controls.Add(Me.PictureBox71)
        Me.Controls.Add(Me.PictureBox63)
        Me.Controls.Add(Me.PictureBox58)
        Me.Controls.Add(Me.PictureBox116)
        Me.Controls.Add(Me.PictureBox65)
        Me.Controls.Add(Me.PictureBox69)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox122 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox142 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox143 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox144 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox145 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox146 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox147 As System.Windows.Forms.PictureBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents PictureBox149 As System.Windows.Forms.PictureBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents PictureBox148 As System.Windows.Forms.PictureBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents PictureBox136 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents PictureBox150 As System.Windows.Forms.PictureBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents PictureBox151 As System.Windows.Forms.PictureBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents PictureBox153 As System.Windows.Forms.PictureBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents PictureBox154 As System.Windows.Forms.PictureBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents PictureBox155 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox156 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox175 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox171 As System.Windows.Forms.PictureBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents PictureBox174 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox176 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox177 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox178 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox181 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox182 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox183 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox185 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox186 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox187 As System.Windows.Forms.PictureBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox108 As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PictureBox104 As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox80 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox90 As System.Windows.Forms.PictureBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents PictureBox92 As System.Windows.Forms.PictureBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox94 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents PictureBox96 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents PictureBox84 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PictureBox88 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents PictureBox89 As System.Windows.Forms.PictureBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents PictureBox105 As System.Windows.Forms.PictureBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents PictureBox103 As System.Windows.Forms.PictureBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents PictureBox97 As System.Windows.Forms.PictureBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents PictureBox114 As System.Windows.Forms.PictureBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents PictureBox112 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents PictureBox110 As System.Windows.Forms.PictureBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents PictureBox99 As System.Windows.Forms.PictureBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents PictureBox111 As System.Windows.Forms.PictureBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents PictureBox91 As System.Windows.Forms.PictureBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents PictureBox87 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox95 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox113 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox131 As System.Windows.Forms.PictureBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents PictureBox117 As System.Windows.Forms.PictureBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents PictureBox137 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents PictureBox119 As System.Windows.Forms.PictureBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents PictureBox129 As System.Windows.Forms.PictureBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents PictureBox124 As System.Windows.Forms.PictureBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents PictureBox121 As System.Windows.Forms.PictureBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents PictureBox140 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents PictureBox133 As System.Windows.Forms.PictureBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox116 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
End Class
