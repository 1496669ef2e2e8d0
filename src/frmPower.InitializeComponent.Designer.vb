Partial Class frmPower
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.QX288 = New System.Windows.Forms.CheckBox()
        Me.XQ289 = New System.Windows.Forms.CheckBox()
        Me.XQ287 = New System.Windows.Forms.CheckBox()
        Me.XQ286 = New System.Windows.Forms.CheckBox()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.XQ284 = New System.Windows.Forms.CheckBox()
        Me.XQ285 = New System.Windows.Forms.CheckBox()
        Me.XQ283 = New System.Windows.Forms.CheckBox()
        Me.XQ282 = New System.Windows.Forms.CheckBox()
        Me.XQ281 = New System.Windows.Forms.CheckBox()
        Me.XQ280 = New System.Windows.Forms.CheckBox()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.XQ248 = New System.Windows.Forms.CheckBox()
        Me.XQ251 = New System.Windows.Forms.CheckBox()
        Me.XQ249 = New System.Windows.Forms.CheckBox()
        Me.XQ247 = New System.Windows.Forms.CheckBox()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.QX279 = New System.Windows.Forms.CheckBox()
        Me.XQ261 = New System.Windows.Forms.CheckBox()
        Me.XQ260 = New System.Windows.Forms.CheckBox()
        Me.XQ259 = New System.Windows.Forms.CheckBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.XQ242 = New System.Windows.Forms.CheckBox()
        Me.XQ244 = New System.Windows.Forms.CheckBox()
        Me.XQ243 = New System.Windows.Forms.CheckBox()
        Me.XQ241 = New System.Windows.Forms.CheckBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.XQ236 = New System.Windows.Forms.CheckBox()
        Me.XQ238 = New System.Windows.Forms.CheckBox()
        Me.XQ237 = New System.Windows.Forms.CheckBox()
        Me.XQ235 = New System.Windows.Forms.CheckBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.XQ230 = New System.Windows.Forms.CheckBox()
        Me.XQ232 = New System.Windows.Forms.CheckBox()
        Me.XQ231 = New System.Windows.Forms.CheckBox()
        Me.XQ229 = New System.Windows.Forms.CheckBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.QX278 = New System.Windows.Forms.CheckBox()
        Me.XQ226 = New System.Windows.Forms.CheckBox()
        Me.XQ225 = New System.Windows.Forms.CheckBox()
        Me.XQ224 = New System.Windows.Forms.CheckBox()
        Me.XQ223 = New System.Windows.Forms.CheckBox()
        Me.XQ222 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.XQ221 = New System.Windows.Forms.CheckBox()
        Me.XQ220 = New System.Windows.Forms.CheckBox()
        Me.XQ219 = New System.Windows.Forms.CheckBox()
        Me.XQ218 = New System.Windows.Forms.CheckBox()
        Me.XQ217 = New System.Windows.Forms.CheckBox()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.XQ216 = New System.Windows.Forms.CheckBox()
        Me.XQ215 = New System.Windows.Forms.CheckBox()
        Me.XQ214 = New System.Windows.Forms.CheckBox()
        Me.XQ213 = New System.Windows.Forms.CheckBox()
        Me.XQ212 = New System.Windows.Forms.CheckBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.XQ211 = New System.Windows.Forms.CheckBox()
        Me.XQ210 = New System.Windows.Forms.CheckBox()
        Me.XQ209 = New System.Windows.Forms.CheckBox()
        Me.XQ208 = New System.Windows.Forms.CheckBox()
        Me.XQ207 = New System.Windows.Forms.CheckBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.XQ180 = New System.Windows.Forms.CheckBox()
        Me.XQ179 = New System.Windows.Forms.CheckBox()
        Me.XQ178 = New System.Windows.Forms.CheckBox()
        Me.XQ177 = New System.Windows.Forms.CheckBox()
        Me.XQ176 = New System.Windows.Forms.CheckBox()
        Me.XQ175 = New System.Windows.Forms.CheckBox()
        Me.XQ174 = New System.Windows.Forms.CheckBox()
        Me.XQ173 = New System.Windows.Forms.CheckBox()
        Me.XQ172 = New System.Windows.Forms.CheckBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.XQ171 = New System.Windows.Forms.CheckBox()
        Me.XQ170 = New System.Windows.Forms.CheckBox()
        Me.XQ169 = New System.Windows.Forms.CheckBox()
        Me.XQ168 = New System.Windows.Forms.CheckBox()
        Me.XQ167 = New System.Windows.Forms.CheckBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.XQ166 = New System.Windows.Forms.CheckBox()
        Me.XQ165 = New System.Windows.Forms.CheckBox()
        Me.XQ164 = New System.Windows.Forms.CheckBox()
        Me.XQ163 = New System.Windows.Forms.CheckBox()
        Me.XQ162 = New System.Windows.Forms.CheckBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.XQ161 = New System.Windows.Forms.CheckBox()
        Me.XQ160 = New System.Windows.Forms.CheckBox()
        Me.XQ159 = New System.Windows.Forms.CheckBox()
        Me.XQ158 = New System.Windows.Forms.CheckBox()
        Me.XQ157 = New System.Windows.Forms.CheckBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.XQ156 = New System.Windows.Forms.CheckBox()
        Me.XQ155 = New System.Windows.Forms.CheckBox()
        Me.XQ154 = New System.Windows.Forms.CheckBox()
        Me.XQ153 = New System.Windows.Forms.CheckBox()
        Me.XQ152 = New System.Windows.Forms.CheckBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.XQ151 = New System.Windows.Forms.CheckBox()
        Me.XQ150 = New System.Windows.Forms.CheckBox()
        Me.XQ149 = New System.Windows.Forms.CheckBox()
        Me.XQ148 = New System.Windows.Forms.CheckBox()
        Me.XQ147 = New System.Windows.Forms.CheckBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.XQ42 = New System.Windows.Forms.CheckBox()
        Me.XQ41 = New System.Windows.Forms.CheckBox()
        Me.XQ40 = New System.Windows.Forms.CheckBox()
        Me.XQ39 = New System.Windows.Forms.CheckBox()
        Me.XQ38 = New System.Windows.Forms.CheckBox()
        Me.XQ37 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.XQ36 = New System.Windows.Forms.CheckBox()
        Me.XQ35 = New System.Windows.Forms.CheckBox()
        Me.XQ34 = New System.Windows.Forms.CheckBox()
        Me.XQ33 = New System.Windows.Forms.CheckBox()
        Me.XQ32 = New System.Windows.Forms.CheckBox()
        Me.XQ31 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.XQ30 = New System.Windows.Forms.CheckBox()
        Me.XQ29 = New System.Windows.Forms.CheckBox()
        Me.XQ28 = New System.Windows.Forms.CheckBox()
        Me.XQ27 = New System.Windows.Forms.CheckBox()
        Me.XQ26 = New System.Windows.Forms.CheckBox()
        Me.XQ25 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.XQ24 = New System.Windows.Forms.CheckBox()
        Me.XQ23 = New System.Windows.Forms.CheckBox()
        Me.XQ22 = New System.Windows.Forms.CheckBox()
        Me.XQ21 = New System.Windows.Forms.CheckBox()
        Me.XQ20 = New System.Windows.Forms.CheckBox()
        Me.XQ19 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.XQ18 = New System.Windows.Forms.CheckBox()
        Me.XQ17 = New System.Windows.Forms.CheckBox()
        Me.XQ16 = New System.Windows.Forms.CheckBox()
        Me.XQ15 = New System.Windows.Forms.CheckBox()
        Me.XQ14 = New System.Windows.Forms.CheckBox()
        Me.XQ13 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.XQ12 = New System.Windows.Forms.CheckBox()
        Me.XQ11 = New System.Windows.Forms.CheckBox()
        Me.XQ10 = New System.Windows.Forms.CheckBox()
        Me.XQ9 = New System.Windows.Forms.CheckBox()
        Me.XQ8 = New System.Windows.Forms.CheckBox()
        Me.XQ7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.XQ6 = New System.Windows.Forms.CheckBox()
        Me.XQ5 = New System.Windows.Forms.CheckBox()
        Me.XQ4 = New System.Windows.Forms.CheckBox()
        Me.XQ3 = New System.Windows.Forms.CheckBox()
        Me.XQ2 = New System.Windows.Forms.CheckBox()
        Me.XQ1 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.XQ78 = New System.Windows.Forms.CheckBox()
        Me.XQ77 = New System.Windows.Forms.CheckBox()
        Me.XQ76 = New System.Windows.Forms.CheckBox()
        Me.XQ75 = New System.Windows.Forms.CheckBox()
        Me.XQ74 = New System.Windows.Forms.CheckBox()
        Me.XQ73 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.XQ72 = New System.Windows.Forms.CheckBox()
        Me.XQ71 = New System.Windows.Forms.CheckBox()
        Me.XQ70 = New System.Windows.Forms.CheckBox()
        Me.XQ69 = New System.Windows.Forms.CheckBox()
        Me.XQ68 = New System.Windows.Forms.CheckBox()
        Me.XQ67 = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.XQ66 = New System.Windows.Forms.CheckBox()
        Me.XQ65 = New System.Windows.Forms.CheckBox()
        Me.XQ64 = New System.Windows.Forms.CheckBox()
        Me.XQ63 = New System.Windows.Forms.CheckBox()
        Me.XQ62 = New System.Windows.Forms.CheckBox()
        Me.XQ61 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.XQ60 = New System.Windows.Forms.CheckBox()
        Me.XQ59 = New System.Windows.Forms.CheckBox()
        Me.XQ58 = New System.Windows.Forms.CheckBox()
        Me.XQ57 = New System.Windows.Forms.CheckBox()
        Me.XQ56 = New System.Windows.Forms.CheckBox()
        Me.XQ55 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.XQ54 = New System.Windows.Forms.CheckBox()
        Me.XQ53 = New System.Windows.Forms.CheckBox()
        Me.XQ52 = New System.Windows.Forms.CheckBox()
        Me.XQ51 = New System.Windows.Forms.CheckBox()
        Me.XQ50 = New System.Windows.Forms.CheckBox()
        Me.XQ49 = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.XQ48 = New System.Windows.Forms.CheckBox()
        Me.XQ47 = New System.Windows.Forms.CheckBox()
        Me.XQ46 = New System.Windows.Forms.CheckBox()
        Me.XQ45 = New System.Windows.Forms.CheckBox()
        Me.XQ44 = New System.Windows.Forms.CheckBox()
        Me.XQ43 = New System.Windows.Forms.CheckBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.XQ301 = New System.Windows.Forms.CheckBox()
        Me.XQ300 = New System.Windows.Forms.CheckBox()
        Me.XQ299 = New System.Windows.Forms.CheckBox()
        Me.XQ298 = New System.Windows.Forms.CheckBox()
        Me.XQ297 = New System.Windows.Forms.CheckBox()
        Me.XQ296 = New System.Windows.Forms.CheckBox()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.XQ295 = New System.Windows.Forms.CheckBox()
        Me.XQ294 = New System.Windows.Forms.CheckBox()
        Me.XQ293 = New System.Windows.Forms.CheckBox()
        Me.XQ292 = New System.Windows.Forms.CheckBox()
        Me.XQ291 = New System.Windows.Forms.CheckBox()
        Me.XQ290 = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.XQ277 = New System.Windows.Forms.CheckBox()
        Me.XQ276 = New System.Windows.Forms.CheckBox()
        Me.XQ275 = New System.Windows.Forms.CheckBox()
        Me.XQ274 = New System.Windows.Forms.CheckBox()
        Me.XQ273 = New System.Windows.Forms.CheckBox()
        Me.XQ272 = New System.Windows.Forms.CheckBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.XQ188 = New System.Windows.Forms.CheckBox()
        Me.XQ187 = New System.Windows.Forms.CheckBox()
        Me.XQ186 = New System.Windows.Forms.CheckBox()
        Me.XQ185 = New System.Windows.Forms.CheckBox()
        Me.XQ184 = New System.Windows.Forms.CheckBox()
        Me.XQ183 = New System.Windows.Forms.CheckBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.XQ132 = New System.Windows.Forms.CheckBox()
        Me.XQ131 = New System.Windows.Forms.CheckBox()
        Me.XQ130 = New System.Windows.Forms.CheckBox()
        Me.XQ129 = New System.Windows.Forms.CheckBox()
        Me.XQ128 = New System.Windows.Forms.CheckBox()
        Me.XQ127 = New System.Windows.Forms.CheckBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.XQ126 = New System.Windows.Forms.CheckBox()
        Me.XQ125 = New System.Windows.Forms.CheckBox()
        Me.XQ124 = New System.Windows.Forms.CheckBox()
        Me.XQ123 = New System.Windows.Forms.CheckBox()
        Me.XQ122 = New System.Windows.Forms.CheckBox()
        Me.XQ121 = New System.Windows.Forms.CheckBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.XQ120 = New System.Windows.Forms.CheckBox()
        Me.XQ119 = New System.Windows.Forms.CheckBox()
        Me.XQ118 = New System.Windows.Forms.CheckBox()
        Me.XQ117 = New System.Windows.Forms.CheckBox()
        Me.XQ116 = New System.Windows.Forms.CheckBox()
        Me.XQ115 = New System.Windows.Forms.CheckBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.XQ114 = New System.Windows.Forms.CheckBox()
        Me.XQ113 = New System.Windows.Forms.CheckBox()
        Me.XQ112 = New System.Windows.Forms.CheckBox()
        Me.XQ111 = New System.Windows.Forms.CheckBox()
        Me.XQ110 = New System.Windows.Forms.CheckBox()
        Me.XQ109 = New System.Windows.Forms.CheckBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.XQ108 = New System.Windows.Forms.CheckBox()
        Me.XQ107 = New System.Windows.Forms.CheckBox()
        Me.XQ106 = New System.Windows.Forms.CheckBox()
        Me.XQ105 = New System.Windows.Forms.CheckBox()
        Me.XQ104 = New System.Windows.Forms.CheckBox()
        Me.XQ103 = New System.Windows.Forms.CheckBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.XQ102 = New System.Windows.Forms.CheckBox()
        Me.XQ101 = New System.Windows.Forms.CheckBox()
        Me.XQ100 = New System.Windows.Forms.CheckBox()
        Me.XQ99 = New System.Windows.Forms.CheckBox()
        Me.XQ98 = New System.Windows.Forms.CheckBox()
        Me.XQ97 = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.XQ96 = New System.Windows.Forms.CheckBox()
        Me.XQ95 = New System.Windows.Forms.CheckBox()
        Me.XQ94 = New System.Windows.Forms.CheckBox()
        Me.XQ93 = New System.Windows.Forms.CheckBox()
        Me.XQ92 = New System.Windows.Forms.CheckBox()
        Me.XQ91 = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.XQ90 = New System.Windows.Forms.CheckBox()
        Me.XQ89 = New System.Windows.Forms.CheckBox()
        Me.XQ88 = New System.Windows.Forms.CheckBox()
        Me.XQ87 = New System.Windows.Forms.CheckBox()
        Me.XQ86 = New System.Windows.Forms.CheckBox()
        Me.XQ85 = New System.Windows.Forms.CheckBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.XQ84 = New System.Windows.Forms.CheckBox()
        Me.XQ83 = New System.Windows.Forms.CheckBox()
        Me.XQ82 = New System.Windows.Forms.CheckBox()
        Me.XQ81 = New System.Windows.Forms.CheckBox()
        Me.XQ80 = New System.Windows.Forms.CheckBox()
        Me.XQ79 = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.XQ146 = New System.Windows.Forms.CheckBox()
        Me.XQ142 = New System.Windows.Forms.CheckBox()
        Me.XQ145 = New System.Windows.Forms.CheckBox()
        Me.XQ144 = New System.Windows.Forms.CheckBox()
        Me.XQ143 = New System.Windows.Forms.CheckBox()
        Me.XQ141 = New System.Windows.Forms.CheckBox()
        Me.XQ140 = New System.Windows.Forms.CheckBox()
        Me.XQ139 = New System.Windows.Forms.CheckBox()
        Me.XQ138 = New System.Windows.Forms.CheckBox()
        Me.XQ137 = New System.Windows.Forms.CheckBox()
        Me.XQ136 = New System.Windows.Forms.CheckBox()
        Me.XQ135 = New System.Windows.Forms.CheckBox()
        Me.XQ134 = New System.Windows.Forms.CheckBox()
        Me.XQ133 = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.XQ182 = New System.Windows.Forms.CheckBox()
        Me.XQ181 = New System.Windows.Forms.CheckBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.XQ194 = New System.Windows.Forms.CheckBox()
        Me.XQ193 = New System.Windows.Forms.CheckBox()
        Me.XQ191 = New System.Windows.Forms.CheckBox()
        Me.XQ190 = New System.Windows.Forms.CheckBox()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.XQ206 = New System.Windows.Forms.CheckBox()
        Me.XQ205 = New System.Windows.Forms.CheckBox()
        Me.XQ204 = New System.Windows.Forms.CheckBox()
        Me.XQ203 = New System.Windows.Forms.CheckBox()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.XQ202 = New System.Windows.Forms.CheckBox()
        Me.XQ201 = New System.Windows.Forms.CheckBox()
        Me.XQ200 = New System.Windows.Forms.CheckBox()
        Me.XQ199 = New System.Windows.Forms.CheckBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.XQ198 = New System.Windows.Forms.CheckBox()
        Me.XQ197 = New System.Windows.Forms.CheckBox()
        Me.XQ196 = New System.Windows.Forms.CheckBox()
        Me.XQ195 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(12, 73)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(691, 378)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox43)
        Me.TabPage5.Controls.Add(Me.GroupBox44)
        Me.TabPage5.Controls.Add(Me.GroupBox42)
        Me.TabPage5.Controls.Add(Me.GroupBox46)
        Me.TabPage5.Controls.Add(Me.GroupBox41)
        Me.TabPage5.Controls.Add(Me.GroupBox40)
        Me.TabPage5.Controls.Add(Me.GroupBox39)
        Me.TabPage5.Controls.Add(Me.GroupBox38)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(683, 352)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "业务功能"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.QX288)
        Me.GroupBox43.Controls.Add(Me.XQ289)
        Me.GroupBox43.Controls.Add(Me.XQ287)
        Me.GroupBox43.Controls.Add(Me.XQ286)
        Me.GroupBox43.Location = New System.Drawing.Point(16, 176)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(72, 158)
        Me.GroupBox43.TabIndex = 31
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "合同完成"
        '
        'QX288
        '
        Me.QX288.AutoSize = True
        Me.QX288.Location = New System.Drawing.Point(16, 64)
        Me.QX288.Name = "QX288"
        Me.QX288.Size = New System.Drawing.Size(48, 16)
        Me.QX288.TabIndex = 9
        Me.QX288.Tag = "q"
        Me.QX288.Text = "审核"
        Me.QX288.UseVisualStyleBackColor = True
        '
        'XQ289
        '
        Me.XQ289.AutoSize = True
        Me.XQ289.Location = New System.Drawing.Point(16, 86)
        Me.XQ289.Name = "XQ289"
        Me.XQ289.Size = New System.Drawing.Size(48, 16)
        Me.XQ289.TabIndex = 7
        Me.XQ289.Tag = "q"
        Me.XQ289.Text = "删除"
        Me.XQ289.UseVisualStyleBackColor = True
        Me.XQ289.Visible = False
        '
        'XQ287
        '
        Me.XQ287.AutoSize = True
        Me.XQ287.Location = New System.Drawing.Point(16, 42)
        Me.XQ287.Name = "XQ287"
        Me.XQ287.Size = New System.Drawing.Size(48, 16)
        Me.XQ287.TabIndex = 6
        Me.XQ287.Tag = "q"
        Me.XQ287.Text = "报表"
        Me.XQ287.UseVisualStyleBackColor = True
        '
        'XQ286
        '
        Me.XQ286.AutoSize = True
        Me.XQ286.Location = New System.Drawing.Point(16, 20)
        Me.XQ286.Name = "XQ286"
        Me.XQ286.Size = New System.Drawing.Size(48, 16)
        Me.XQ286.TabIndex = 4
        Me.XQ286.Tag = "q"
        Me.XQ286.Text = "查询"
        Me.XQ286.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.XQ284)
        Me.GroupBox44.Controls.Add(Me.XQ285)
        Me.GroupBox44.Controls.Add(Me.XQ283)
        Me.GroupBox44.Controls.Add(Me.XQ282)
        Me.GroupBox44.Controls.Add(Me.XQ281)
        Me.GroupBox44.Controls.Add(Me.XQ280)
        Me.GroupBox44.Location = New System.Drawing.Point(268, 188)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(72, 158)
        Me.GroupBox44.TabIndex = 30
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "材料租入"
        Me.GroupBox44.Visible = False
        '
        'XQ284
        '
        Me.XQ284.AutoSize = True
        Me.XQ284.Location = New System.Drawing.Point(16, 108)
        Me.XQ284.Name = "XQ284"
        Me.XQ284.Size = New System.Drawing.Size(48, 16)
        Me.XQ284.TabIndex = 9
        Me.XQ284.Tag = "q"
        Me.XQ284.Text = "审核"
        Me.XQ284.UseVisualStyleBackColor = True
        '
        'XQ285
        '
        Me.XQ285.AutoSize = True
        Me.XQ285.Location = New System.Drawing.Point(16, 130)
        Me.XQ285.Name = "XQ285"
        Me.XQ285.Size = New System.Drawing.Size(48, 16)
        Me.XQ285.TabIndex = 7
        Me.XQ285.Tag = "q"
        Me.XQ285.Text = "删除"
        Me.XQ285.UseVisualStyleBackColor = True
        '
        'XQ283
        '
        Me.XQ283.AutoSize = True
        Me.XQ283.Location = New System.Drawing.Point(16, 86)
        Me.XQ283.Name = "XQ283"
        Me.XQ283.Size = New System.Drawing.Size(48, 16)
        Me.XQ283.TabIndex = 6
        Me.XQ283.Tag = "q"
        Me.XQ283.Text = "报表"
        Me.XQ283.UseVisualStyleBackColor = True
        '
        'XQ282
        '
        Me.XQ282.AutoSize = True
        Me.XQ282.Location = New System.Drawing.Point(16, 64)
        Me.XQ282.Name = "XQ282"
        Me.XQ282.Size = New System.Drawing.Size(48, 16)
        Me.XQ282.TabIndex = 4
        Me.XQ282.Tag = "q"
        Me.XQ282.Text = "查询"
        Me.XQ282.UseVisualStyleBackColor = True
        '
        'XQ281
        '
        Me.XQ281.AutoSize = True
        Me.XQ281.Location = New System.Drawing.Point(16, 42)
        Me.XQ281.Name = "XQ281"
        Me.XQ281.Size = New System.Drawing.Size(48, 16)
        Me.XQ281.TabIndex = 3
        Me.XQ281.Tag = "q"
        Me.XQ281.Text = "修改"
        Me.XQ281.UseVisualStyleBackColor = True
        '
        'XQ280
        '
        Me.XQ280.AutoSize = True
        Me.XQ280.Location = New System.Drawing.Point(16, 20)
        Me.XQ280.Name = "XQ280"
        Me.XQ280.Size = New System.Drawing.Size(48, 16)
        Me.XQ280.TabIndex = 2
        Me.XQ280.Tag = "q"
        Me.XQ280.Text = "新建"
        Me.XQ280.UseVisualStyleBackColor = True
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.XQ248)
        Me.GroupBox42.Controls.Add(Me.XQ251)
        Me.GroupBox42.Controls.Add(Me.XQ249)
        Me.GroupBox42.Controls.Add(Me.XQ247)
        Me.GroupBox42.Location = New System.Drawing.Point(483, 15)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(72, 150)
        Me.GroupBox42.TabIndex = 29
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "归还清点"
        '
        'XQ248
        '
        Me.XQ248.AutoSize = True
        Me.XQ248.Location = New System.Drawing.Point(18, 42)
        Me.XQ248.Name = "XQ248"
        Me.XQ248.Size = New System.Drawing.Size(48, 16)
        Me.XQ248.TabIndex = 8
        Me.XQ248.Tag = "q"
        Me.XQ248.Text = "审核"
        Me.XQ248.UseVisualStyleBackColor = True
        '
        'XQ251
        '
        Me.XQ251.AutoSize = True
        Me.XQ251.Location = New System.Drawing.Point(18, 86)
        Me.XQ251.Name = "XQ251"
        Me.XQ251.Size = New System.Drawing.Size(48, 16)
        Me.XQ251.TabIndex = 7
        Me.XQ251.Tag = "q"
        Me.XQ251.Text = "删除"
        Me.XQ251.UseVisualStyleBackColor = True
        '
        'XQ249
        '
        Me.XQ249.AutoSize = True
        Me.XQ249.Location = New System.Drawing.Point(18, 64)
        Me.XQ249.Name = "XQ249"
        Me.XQ249.Size = New System.Drawing.Size(48, 16)
        Me.XQ249.TabIndex = 6
        Me.XQ249.Tag = "q"
        Me.XQ249.Text = "报表"
        Me.XQ249.UseVisualStyleBackColor = True
        '
        'XQ247
        '
        Me.XQ247.AutoSize = True
        Me.XQ247.Location = New System.Drawing.Point(18, 20)
        Me.XQ247.Name = "XQ247"
        Me.XQ247.Size = New System.Drawing.Size(48, 16)
        Me.XQ247.TabIndex = 4
        Me.XQ247.Tag = "q"
        Me.XQ247.Text = "查询"
        Me.XQ247.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.QX279)
        Me.GroupBox46.Controls.Add(Me.XQ261)
        Me.GroupBox46.Controls.Add(Me.XQ260)
        Me.GroupBox46.Controls.Add(Me.XQ259)
        Me.GroupBox46.Location = New System.Drawing.Point(109, 15)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(72, 150)
        Me.GroupBox46.TabIndex = 28
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "合同完成"
        '
        'QX279
        '
        Me.QX279.AutoSize = True
        Me.QX279.Location = New System.Drawing.Point(16, 64)
        Me.QX279.Name = "QX279"
        Me.QX279.Size = New System.Drawing.Size(48, 16)
        Me.QX279.TabIndex = 9
        Me.QX279.Tag = "q"
        Me.QX279.Text = "审核"
        Me.QX279.UseVisualStyleBackColor = True
        '
        'XQ261
        '
        Me.XQ261.AutoSize = True
        Me.XQ261.Location = New System.Drawing.Point(16, 86)
        Me.XQ261.Name = "XQ261"
        Me.XQ261.Size = New System.Drawing.Size(48, 16)
        Me.XQ261.TabIndex = 7
        Me.XQ261.Tag = "q"
        Me.XQ261.Text = "删除"
        Me.XQ261.UseVisualStyleBackColor = True
        '
        'XQ260
        '
        Me.XQ260.AutoSize = True
        Me.XQ260.Location = New System.Drawing.Point(16, 42)
        Me.XQ260.Name = "XQ260"
        Me.XQ260.Size = New System.Drawing.Size(48, 16)
        Me.XQ260.TabIndex = 6
        Me.XQ260.Tag = "q"
        Me.XQ260.Text = "报表"
        Me.XQ260.UseVisualStyleBackColor = True
        '
        'XQ259
        '
        Me.XQ259.AutoSize = True
        Me.XQ259.Location = New System.Drawing.Point(16, 20)
        Me.XQ259.Name = "XQ259"
        Me.XQ259.Size = New System.Drawing.Size(48, 16)
        Me.XQ259.TabIndex = 4
        Me.XQ259.Tag = "q"
        Me.XQ259.Text = "查询"
        Me.XQ259.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.XQ242)
        Me.GroupBox41.Controls.Add(Me.XQ244)
        Me.GroupBox41.Controls.Add(Me.XQ243)
        Me.GroupBox41.Controls.Add(Me.XQ241)
        Me.GroupBox41.Location = New System.Drawing.Point(392, 15)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(72, 150)
        Me.GroupBox41.TabIndex = 27
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "结算单"
        '
        'XQ242
        '
        Me.XQ242.AutoSize = True
        Me.XQ242.Location = New System.Drawing.Point(18, 64)
        Me.XQ242.Name = "XQ242"
        Me.XQ242.Size = New System.Drawing.Size(48, 16)
        Me.XQ242.TabIndex = 8
        Me.XQ242.Tag = "q"
        Me.XQ242.Text = "审核"
        Me.XQ242.UseVisualStyleBackColor = True
        '
        'XQ244
        '
        Me.XQ244.AutoSize = True
        Me.XQ244.Location = New System.Drawing.Point(18, 86)
        Me.XQ244.Name = "XQ244"
        Me.XQ244.Size = New System.Drawing.Size(48, 16)
        Me.XQ244.TabIndex = 7
        Me.XQ244.Tag = "q"
        Me.XQ244.Text = "删除"
        Me.XQ244.UseVisualStyleBackColor = True
        '
        'XQ243
        '
        Me.XQ243.AutoSize = True
        Me.XQ243.Location = New System.Drawing.Point(18, 42)
        Me.XQ243.Name = "XQ243"
        Me.XQ243.Size = New System.Drawing.Size(48, 16)
        Me.XQ243.TabIndex = 6
        Me.XQ243.Tag = "q"
        Me.XQ243.Text = "报表"
        Me.XQ243.UseVisualStyleBackColor = True
        '
        'XQ241
        '
        Me.XQ241.AutoSize = True
        Me.XQ241.Location = New System.Drawing.Point(18, 20)
        Me.XQ241.Name = "XQ241"
        Me.XQ241.Size = New System.Drawing.Size(48, 16)
        Me.XQ241.TabIndex = 4
        Me.XQ241.Tag = "q"
        Me.XQ241.Text = "查询"
        Me.XQ241.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.XQ236)
        Me.GroupBox40.Controls.Add(Me.XQ238)
        Me.GroupBox40.Controls.Add(Me.XQ237)
        Me.GroupBox40.Controls.Add(Me.XQ235)
        Me.GroupBox40.Location = New System.Drawing.Point(300, 15)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(72, 150)
        Me.GroupBox40.TabIndex = 26
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "丢失赔偿"
        '
        'XQ236
        '
        Me.XQ236.AutoSize = True
        Me.XQ236.Location = New System.Drawing.Point(10, 64)
        Me.XQ236.Name = "XQ236"
        Me.XQ236.Size = New System.Drawing.Size(48, 16)
        Me.XQ236.TabIndex = 8
        Me.XQ236.Tag = "q"
        Me.XQ236.Text = "审核"
        Me.XQ236.UseVisualStyleBackColor = True
        '
        'XQ238
        '
        Me.XQ238.AutoSize = True
        Me.XQ238.Location = New System.Drawing.Point(10, 86)
        Me.XQ238.Name = "XQ238"
        Me.XQ238.Size = New System.Drawing.Size(48, 16)
        Me.XQ238.TabIndex = 7
        Me.XQ238.Tag = "q"
        Me.XQ238.Text = "删除"
        Me.XQ238.UseVisualStyleBackColor = True
        '
        'XQ237
        '
        Me.XQ237.AutoSize = True
        Me.XQ237.Location = New System.Drawing.Point(10, 42)
        Me.XQ237.Name = "XQ237"
        Me.XQ237.Size = New System.Drawing.Size(48, 16)
        Me.XQ237.TabIndex = 6
        Me.XQ237.Tag = "q"
        Me.XQ237.Text = "报表"
        Me.XQ237.UseVisualStyleBackColor = True
        '
        'XQ235
        '
        Me.XQ235.AutoSize = True
        Me.XQ235.Location = New System.Drawing.Point(10, 20)
        Me.XQ235.Name = "XQ235"
        Me.XQ235.Size = New System.Drawing.Size(48, 16)
        Me.XQ235.TabIndex = 4
        Me.XQ235.Tag = "q"
        Me.XQ235.Text = "查询"
        Me.XQ235.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.XQ230)
        Me.GroupBox39.Controls.Add(Me.XQ232)
        Me.GroupBox39.Controls.Add(Me.XQ231)
        Me.GroupBox39.Controls.Add(Me.XQ229)
        Me.GroupBox39.Location = New System.Drawing.Point(206, 15)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(72, 150)
        Me.GroupBox39.TabIndex = 25
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "设备报停"
        '
        'XQ230
        '
        Me.XQ230.AutoSize = True
        Me.XQ230.Location = New System.Drawing.Point(18, 64)
        Me.XQ230.Name = "XQ230"
        Me.XQ230.Size = New System.Drawing.Size(48, 16)
        Me.XQ230.TabIndex = 8
        Me.XQ230.Tag = "q"
        Me.XQ230.Text = "审核"
        Me.XQ230.UseVisualStyleBackColor = True
        '
        'XQ232
        '
        Me.XQ232.AutoSize = True
        Me.XQ232.Location = New System.Drawing.Point(18, 86)
        Me.XQ232.Name = "XQ232"
        Me.XQ232.Size = New System.Drawing.Size(48, 16)
        Me.XQ232.TabIndex = 7
        Me.XQ232.Tag = "q"
        Me.XQ232.Text = "删除"
        Me.XQ232.UseVisualStyleBackColor = True
        '
        'XQ231
        '
        Me.XQ231.AutoSize = True
        Me.XQ231.Location = New System.Drawing.Point(18, 42)
        Me.XQ231.Name = "XQ231"
        Me.XQ231.Size = New System.Drawing.Size(48, 16)
        Me.XQ231.TabIndex = 6
        Me.XQ231.Tag = "q"
        Me.XQ231.Text = "报表"
        Me.XQ231.UseVisualStyleBackColor = True
        '
        'XQ229
        '
        Me.XQ229.AutoSize = True
        Me.XQ229.Location = New System.Drawing.Point(18, 20)
        Me.XQ229.Name = "XQ229"
        Me.XQ229.Size = New System.Drawing.Size(48, 16)
        Me.XQ229.TabIndex = 4
        Me.XQ229.Tag = "q"
        Me.XQ229.Text = "查询"
        Me.XQ229.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.QX278)
        Me.GroupBox38.Controls.Add(Me.XQ226)
        Me.GroupBox38.Controls.Add(Me.XQ225)
        Me.GroupBox38.Controls.Add(Me.XQ224)
        Me.GroupBox38.Controls.Add(Me.XQ223)
        Me.GroupBox38.Controls.Add(Me.XQ222)
        Me.GroupBox38.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(72, 150)
        Me.GroupBox38.TabIndex = 24
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "设备租出"
        '
        'QX278
        '
        Me.QX278.AutoSize = True
        Me.QX278.Location = New System.Drawing.Point(16, 106)
        Me.QX278.Name = "QX278"
        Me.QX278.Size = New System.Drawing.Size(48, 16)
        Me.QX278.TabIndex = 9
        Me.QX278.Tag = "q"
        Me.QX278.Text = "审核"
        Me.QX278.UseVisualStyleBackColor = True
        '
        'XQ226
        '
        Me.XQ226.AutoSize = True
        Me.XQ226.Location = New System.Drawing.Point(16, 128)
        Me.XQ226.Name = "XQ226"
        Me.XQ226.Size = New System.Drawing.Size(48, 16)
        Me.XQ226.TabIndex = 7
        Me.XQ226.Tag = "q"
        Me.XQ226.Text = "删除"
        Me.XQ226.UseVisualStyleBackColor = True
        '
        'XQ225
        '
        Me.XQ225.AutoSize = True
        Me.XQ225.Location = New System.Drawing.Point(16, 86)
        Me.XQ225.Name = "XQ225"
        Me.XQ225.Size = New System.Drawing.Size(48, 16)
        Me.XQ225.TabIndex = 6
        Me.XQ225.Tag = "q"
        Me.XQ225.Text = "报表"
        Me.XQ225.UseVisualStyleBackColor = True
        '
        'XQ224
        '
        Me.XQ224.AutoSize = True
        Me.XQ224.Location = New System.Drawing.Point(16, 64)
        Me.XQ224.Name = "XQ224"
        Me.XQ224.Size = New System.Drawing.Size(48, 16)
        Me.XQ224.TabIndex = 4
        Me.XQ224.Tag = "q"
        Me.XQ224.Text = "查询"
        Me.XQ224.UseVisualStyleBackColor = True
        '
        'XQ223
        '
        Me.XQ223.AutoSize = True
        Me.XQ223.Location = New System.Drawing.Point(16, 42)
        Me.XQ223.Name = "XQ223"
        Me.XQ223.Size = New System.Drawing.Size(48, 16)
        Me.XQ223.TabIndex = 3
        Me.XQ223.Tag = "q"
        Me.XQ223.Text = "修改"
        Me.XQ223.UseVisualStyleBackColor = True
        '
        'XQ222
        '
        Me.XQ222.AutoSize = True
        Me.XQ222.Location = New System.Drawing.Point(16, 20)
        Me.XQ222.Name = "XQ222"
        Me.XQ222.Size = New System.Drawing.Size(48, 16)
        Me.XQ222.TabIndex = 2
        Me.XQ222.Tag = "q"
        Me.XQ222.Text = "新建"
        Me.XQ222.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox37)
        Me.TabPage6.Controls.Add(Me.GroupBox36)
        Me.TabPage6.Controls.Add(Me.GroupBox35)
        Me.TabPage6.Controls.Add(Me.GroupBox28)
        Me.TabPage6.Controls.Add(Me.GroupBox27)
        Me.TabPage6.Controls.Add(Me.GroupBox26)
        Me.TabPage6.Controls.Add(Me.GroupBox25)
        Me.TabPage6.Controls.Add(Me.GroupBox24)
        Me.TabPage6.Controls.Add(Me.GroupBox23)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(683, 352)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "基础信息"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.XQ221)
        Me.GroupBox37.Controls.Add(Me.XQ220)
        Me.GroupBox37.Controls.Add(Me.XQ219)
        Me.GroupBox37.Controls.Add(Me.XQ218)
        Me.GroupBox37.Controls.Add(Me.XQ217)
        Me.GroupBox37.Location = New System.Drawing.Point(175, 16)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox37.TabIndex = 28
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "客户投诉"
        '
        'XQ221
        '
        Me.XQ221.AutoSize = True
        Me.XQ221.Location = New System.Drawing.Point(16, 108)
        Me.XQ221.Name = "XQ221"
        Me.XQ221.Size = New System.Drawing.Size(48, 16)
        Me.XQ221.TabIndex = 7
        Me.XQ221.Tag = "q"
        Me.XQ221.Text = "删除"
        Me.XQ221.UseVisualStyleBackColor = True
        '
        'XQ220
        '
        Me.XQ220.AutoSize = True
        Me.XQ220.Location = New System.Drawing.Point(16, 86)
        Me.XQ220.Name = "XQ220"
        Me.XQ220.Size = New System.Drawing.Size(48, 16)
        Me.XQ220.TabIndex = 6
        Me.XQ220.Tag = "q"
        Me.XQ220.Text = "报表"
        Me.XQ220.UseVisualStyleBackColor = True
        '
        'XQ219
        '
        Me.XQ219.AutoSize = True
        Me.XQ219.Location = New System.Drawing.Point(16, 64)
        Me.XQ219.Name = "XQ219"
        Me.XQ219.Size = New System.Drawing.Size(48, 16)
        Me.XQ219.TabIndex = 4
        Me.XQ219.Tag = "q"
        Me.XQ219.Text = "查询"
        Me.XQ219.UseVisualStyleBackColor = True
        '
        'XQ218
        '
        Me.XQ218.AutoSize = True
        Me.XQ218.Location = New System.Drawing.Point(16, 42)
        Me.XQ218.Name = "XQ218"
        Me.XQ218.Size = New System.Drawing.Size(48, 16)
        Me.XQ218.TabIndex = 3
        Me.XQ218.Tag = "q"
        Me.XQ218.Text = "修改"
        Me.XQ218.UseVisualStyleBackColor = True
        '
        'XQ217
        '
        Me.XQ217.AutoSize = True
        Me.XQ217.Location = New System.Drawing.Point(16, 20)
        Me.XQ217.Name = "XQ217"
        Me.XQ217.Size = New System.Drawing.Size(48, 16)
        Me.XQ217.TabIndex = 2
        Me.XQ217.Tag = "q"
        Me.XQ217.Text = "新建"
        Me.XQ217.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.XQ216)
        Me.GroupBox36.Controls.Add(Me.XQ215)
        Me.GroupBox36.Controls.Add(Me.XQ214)
        Me.GroupBox36.Controls.Add(Me.XQ213)
        Me.GroupBox36.Controls.Add(Me.XQ212)
        Me.GroupBox36.Location = New System.Drawing.Point(91, 16)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox36.TabIndex = 27
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "联系记录"
        '
        'XQ216
        '
        Me.XQ216.AutoSize = True
        Me.XQ216.Location = New System.Drawing.Point(16, 108)
        Me.XQ216.Name = "XQ216"
        Me.XQ216.Size = New System.Drawing.Size(48, 16)
        Me.XQ216.TabIndex = 7
        Me.XQ216.Tag = "q"
        Me.XQ216.Text = "删除"
        Me.XQ216.UseVisualStyleBackColor = True
        '
        'XQ215
        '
        Me.XQ215.AutoSize = True
        Me.XQ215.Location = New System.Drawing.Point(16, 86)
        Me.XQ215.Name = "XQ215"
        Me.XQ215.Size = New System.Drawing.Size(48, 16)
        Me.XQ215.TabIndex = 6
        Me.XQ215.Tag = "q"
        Me.XQ215.Text = "报表"
        Me.XQ215.UseVisualStyleBackColor = True
        '
        'XQ214
        '
        Me.XQ214.AutoSize = True
        Me.XQ214.Location = New System.Drawing.Point(16, 64)
        Me.XQ214.Name = "XQ214"
        Me.XQ214.Size = New System.Drawing.Size(48, 16)
        Me.XQ214.TabIndex = 4
        Me.XQ214.Tag = "q"
        Me.XQ214.Text = "查询"
        Me.XQ214.UseVisualStyleBackColor = True
        '
        'XQ213
        '
        Me.XQ213.AutoSize = True
        Me.XQ213.Location = New System.Drawing.Point(16, 42)
        Me.XQ213.Name = "XQ213"
        Me.XQ213.Size = New System.Drawing.Size(48, 16)
        Me.XQ213.TabIndex = 3
        Me.XQ213.Tag = "q"
        Me.XQ213.Text = "修改"
        Me.XQ213.UseVisualStyleBackColor = True
        '
        'XQ212
        '
        Me.XQ212.AutoSize = True
        Me.XQ212.Location = New System.Drawing.Point(16, 20)
        Me.XQ212.Name = "XQ212"
        Me.XQ212.Size = New System.Drawing.Size(48, 16)
        Me.XQ212.TabIndex = 2
        Me.XQ212.Tag = "q"
        Me.XQ212.Text = "新建"
        Me.XQ212.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.XQ211)
        Me.GroupBox35.Controls.Add(Me.XQ210)
        Me.GroupBox35.Controls.Add(Me.XQ209)
        Me.GroupBox35.Controls.Add(Me.XQ208)
        Me.GroupBox35.Controls.Add(Me.XQ207)
        Me.GroupBox35.Location = New System.Drawing.Point(7, 16)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox35.TabIndex = 26
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "客户信息"
        '
        'XQ211
        '
        Me.XQ211.AutoSize = True
        Me.XQ211.Location = New System.Drawing.Point(16, 108)
        Me.XQ211.Name = "XQ211"
        Me.XQ211.Size = New System.Drawing.Size(48, 16)
        Me.XQ211.TabIndex = 7
        Me.XQ211.Tag = "q"
        Me.XQ211.Text = "删除"
        Me.XQ211.UseVisualStyleBackColor = True
        '
        'XQ210
        '
        Me.XQ210.AutoSize = True
        Me.XQ210.Location = New System.Drawing.Point(16, 86)
        Me.XQ210.Name = "XQ210"
        Me.XQ210.Size = New System.Drawing.Size(48, 16)
        Me.XQ210.TabIndex = 6
        Me.XQ210.Tag = "q"
        Me.XQ210.Text = "报表"
        Me.XQ210.UseVisualStyleBackColor = True
        '
        'XQ209
        '
        Me.XQ209.AutoSize = True
        Me.XQ209.Location = New System.Drawing.Point(16, 64)
        Me.XQ209.Name = "XQ209"
        Me.XQ209.Size = New System.Drawing.Size(48, 16)
        Me.XQ209.TabIndex = 4
        Me.XQ209.Tag = "q"
        Me.XQ209.Text = "查询"
        Me.XQ209.UseVisualStyleBackColor = True
        '
        'XQ208
        '
        Me.XQ208.AutoSize = True
        Me.XQ208.Location = New System.Drawing.Point(16, 42)
        Me.XQ208.Name = "XQ208"
        Me.XQ208.Size = New System.Drawing.Size(48, 16)
        Me.XQ208.TabIndex = 3
        Me.XQ208.Tag = "q"
        Me.XQ208.Text = "修改"
        Me.XQ208.UseVisualStyleBackColor = True
        '
        'XQ207
        '
        Me.XQ207.AutoSize = True
        Me.XQ207.Location = New System.Drawing.Point(16, 20)
        Me.XQ207.Name = "XQ207"
        Me.XQ207.Size = New System.Drawing.Size(48, 16)
        Me.XQ207.TabIndex = 2
        Me.XQ207.Tag = "q"
        Me.XQ207.Text = "新建"
        Me.XQ207.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.XQ180)
        Me.GroupBox28.Controls.Add(Me.XQ179)
        Me.GroupBox28.Controls.Add(Me.XQ178)
        Me.GroupBox28.Controls.Add(Me.XQ177)
        Me.GroupBox28.Controls.Add(Me.XQ176)
        Me.GroupBox28.Controls.Add(Me.XQ175)
        Me.GroupBox28.Controls.Add(Me.XQ174)
        Me.GroupBox28.Controls.Add(Me.XQ173)
        Me.GroupBox28.Controls.Add(Me.XQ172)
        Me.GroupBox28.Location = New System.Drawing.Point(7, 167)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(391, 135)
        Me.GroupBox28.TabIndex = 25
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "其它信息"
        '
        'XQ180
        '
        Me.XQ180.AutoSize = True
        Me.XQ180.Location = New System.Drawing.Point(128, 86)
        Me.XQ180.Name = "XQ180"
        Me.XQ180.Size = New System.Drawing.Size(72, 16)
        Me.XQ180.TabIndex = 11
        Me.XQ180.Tag = "q"
        Me.XQ180.Text = "支付方式"
        Me.XQ180.UseVisualStyleBackColor = True
        '
        'XQ179
        '
        Me.XQ179.AutoSize = True
        Me.XQ179.Location = New System.Drawing.Point(129, 64)
        Me.XQ179.Name = "XQ179"
        Me.XQ179.Size = New System.Drawing.Size(72, 16)
        Me.XQ179.TabIndex = 10
        Me.XQ179.Tag = "q"
        Me.XQ179.Text = "退货原因"
        Me.XQ179.UseVisualStyleBackColor = True
        '
        'XQ178
        '
        Me.XQ178.AutoSize = True
        Me.XQ178.Location = New System.Drawing.Point(129, 42)
        Me.XQ178.Name = "XQ178"
        Me.XQ178.Size = New System.Drawing.Size(72, 16)
        Me.XQ178.TabIndex = 9
        Me.XQ178.Tag = "q"
        Me.XQ178.Text = "退货方式"
        Me.XQ178.UseVisualStyleBackColor = True
        '
        'XQ177
        '
        Me.XQ177.AutoSize = True
        Me.XQ177.Location = New System.Drawing.Point(129, 20)
        Me.XQ177.Name = "XQ177"
        Me.XQ177.Size = New System.Drawing.Size(72, 16)
        Me.XQ177.TabIndex = 8
        Me.XQ177.Tag = "q"
        Me.XQ177.Text = "采购类型"
        Me.XQ177.UseVisualStyleBackColor = True
        '
        'XQ176
        '
        Me.XQ176.AutoSize = True
        Me.XQ176.Location = New System.Drawing.Point(15, 108)
        Me.XQ176.Name = "XQ176"
        Me.XQ176.Size = New System.Drawing.Size(84, 16)
        Me.XQ176.TabIndex = 7
        Me.XQ176.Tag = "q"
        Me.XQ176.Text = "供应商来源"
        Me.XQ176.UseVisualStyleBackColor = True
        '
        'XQ175
        '
        Me.XQ175.AutoSize = True
        Me.XQ175.Location = New System.Drawing.Point(15, 86)
        Me.XQ175.Name = "XQ175"
        Me.XQ175.Size = New System.Drawing.Size(84, 16)
        Me.XQ175.TabIndex = 6
        Me.XQ175.Tag = "q"
        Me.XQ175.Text = "供应商级别"
        Me.XQ175.UseVisualStyleBackColor = True
        '
        'XQ174
        '
        Me.XQ174.AutoSize = True
        Me.XQ174.Location = New System.Drawing.Point(16, 64)
        Me.XQ174.Name = "XQ174"
        Me.XQ174.Size = New System.Drawing.Size(84, 16)
        Me.XQ174.TabIndex = 4
        Me.XQ174.Tag = "q"
        Me.XQ174.Text = "供应商类型"
        Me.XQ174.UseVisualStyleBackColor = True
        '
        'XQ173
        '
        Me.XQ173.AutoSize = True
        Me.XQ173.Location = New System.Drawing.Point(16, 42)
        Me.XQ173.Name = "XQ173"
        Me.XQ173.Size = New System.Drawing.Size(72, 16)
        Me.XQ173.TabIndex = 3
        Me.XQ173.Tag = "q"
        Me.XQ173.Text = "计量单位"
        Me.XQ173.UseVisualStyleBackColor = True
        '
        'XQ172
        '
        Me.XQ172.AutoSize = True
        Me.XQ172.Location = New System.Drawing.Point(16, 20)
        Me.XQ172.Name = "XQ172"
        Me.XQ172.Size = New System.Drawing.Size(48, 16)
        Me.XQ172.TabIndex = 2
        Me.XQ172.Tag = "q"
        Me.XQ172.Text = "仓库"
        Me.XQ172.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.XQ171)
        Me.GroupBox27.Controls.Add(Me.XQ170)
        Me.GroupBox27.Controls.Add(Me.XQ169)
        Me.GroupBox27.Controls.Add(Me.XQ168)
        Me.GroupBox27.Controls.Add(Me.XQ167)
        Me.GroupBox27.Location = New System.Drawing.Point(602, 16)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox27.TabIndex = 24
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "货物信息"
        '
        'XQ171
        '
        Me.XQ171.AutoSize = True
        Me.XQ171.Location = New System.Drawing.Point(15, 108)
        Me.XQ171.Name = "XQ171"
        Me.XQ171.Size = New System.Drawing.Size(48, 16)
        Me.XQ171.TabIndex = 7
        Me.XQ171.Tag = "q"
        Me.XQ171.Text = "删除"
        Me.XQ171.UseVisualStyleBackColor = True
        '
        'XQ170
        '
        Me.XQ170.AutoSize = True
        Me.XQ170.Location = New System.Drawing.Point(15, 86)
        Me.XQ170.Name = "XQ170"
        Me.XQ170.Size = New System.Drawing.Size(48, 16)
        Me.XQ170.TabIndex = 6
        Me.XQ170.Tag = "q"
        Me.XQ170.Text = "报表"
        Me.XQ170.UseVisualStyleBackColor = True
        '
        'XQ169
        '
        Me.XQ169.AutoSize = True
        Me.XQ169.Location = New System.Drawing.Point(16, 64)
        Me.XQ169.Name = "XQ169"
        Me.XQ169.Size = New System.Drawing.Size(48, 16)
        Me.XQ169.TabIndex = 4
        Me.XQ169.Tag = "q"
        Me.XQ169.Text = "查询"
        Me.XQ169.UseVisualStyleBackColor = True
        '
        'XQ168
        '
        Me.XQ168.AutoSize = True
        Me.XQ168.Location = New System.Drawing.Point(16, 42)
        Me.XQ168.Name = "XQ168"
        Me.XQ168.Size = New System.Drawing.Size(48, 16)
        Me.XQ168.TabIndex = 3
        Me.XQ168.Tag = "q"
        Me.XQ168.Text = "修改"
        Me.XQ168.UseVisualStyleBackColor = True
        '
        'XQ167
        '
        Me.XQ167.AutoSize = True
        Me.XQ167.Location = New System.Drawing.Point(16, 20)
        Me.XQ167.Name = "XQ167"
        Me.XQ167.Size = New System.Drawing.Size(48, 16)
        Me.XQ167.TabIndex = 2
        Me.XQ167.Tag = "q"
        Me.XQ167.Text = "新建"
        Me.XQ167.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.XQ166)
        Me.GroupBox26.Controls.Add(Me.XQ165)
        Me.GroupBox26.Controls.Add(Me.XQ164)
        Me.GroupBox26.Controls.Add(Me.XQ163)
        Me.GroupBox26.Controls.Add(Me.XQ162)
        Me.GroupBox26.Location = New System.Drawing.Point(518, 16)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox26.TabIndex = 23
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "部门信息"
        '
        'XQ166
        '
        Me.XQ166.AutoSize = True
        Me.XQ166.Location = New System.Drawing.Point(15, 108)
        Me.XQ166.Name = "XQ166"
        Me.XQ166.Size = New System.Drawing.Size(48, 16)
        Me.XQ166.TabIndex = 7
        Me.XQ166.Tag = "q"
        Me.XQ166.Text = "删除"
        Me.XQ166.UseVisualStyleBackColor = True
        '
        'XQ165
        '
        Me.XQ165.AutoSize = True
        Me.XQ165.Location = New System.Drawing.Point(15, 86)
        Me.XQ165.Name = "XQ165"
        Me.XQ165.Size = New System.Drawing.Size(48, 16)
        Me.XQ165.TabIndex = 6
        Me.XQ165.Tag = "q"
        Me.XQ165.Text = "报表"
        Me.XQ165.UseVisualStyleBackColor = True
        '
        'XQ164
        '
        Me.XQ164.AutoSize = True
        Me.XQ164.Location = New System.Drawing.Point(16, 64)
        Me.XQ164.Name = "XQ164"
        Me.XQ164.Size = New System.Drawing.Size(48, 16)
        Me.XQ164.TabIndex = 4
        Me.XQ164.Tag = "q"
        Me.XQ164.Text = "查询"
        Me.XQ164.UseVisualStyleBackColor = True
        '
        'XQ163
        '
        Me.XQ163.AutoSize = True
        Me.XQ163.Location = New System.Drawing.Point(16, 42)
        Me.XQ163.Name = "XQ163"
        Me.XQ163.Size = New System.Drawing.Size(48, 16)
        Me.XQ163.TabIndex = 3
        Me.XQ163.Tag = "q"
        Me.XQ163.Text = "修改"
        Me.XQ163.UseVisualStyleBackColor = True
        '
        'XQ162
        '
        Me.XQ162.AutoSize = True
        Me.XQ162.Location = New System.Drawing.Point(16, 20)
        Me.XQ162.Name = "XQ162"
        Me.XQ162.Size = New System.Drawing.Size(48, 16)
        Me.XQ162.TabIndex = 2
        Me.XQ162.Tag = "q"
        Me.XQ162.Text = "新建"
        Me.XQ162.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.XQ161)
        Me.GroupBox25.Controls.Add(Me.XQ160)
        Me.GroupBox25.Controls.Add(Me.XQ159)
        Me.GroupBox25.Controls.Add(Me.XQ158)
        Me.GroupBox25.Controls.Add(Me.XQ157)
        Me.GroupBox25.Location = New System.Drawing.Point(434, 16)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox25.TabIndex = 22
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "账户信息"
        '
        'XQ161
        '
        Me.XQ161.AutoSize = True
        Me.XQ161.Location = New System.Drawing.Point(15, 108)
        Me.XQ161.Name = "XQ161"
        Me.XQ161.Size = New System.Drawing.Size(48, 16)
        Me.XQ161.TabIndex = 7
        Me.XQ161.Tag = "q"
        Me.XQ161.Text = "删除"
        Me.XQ161.UseVisualStyleBackColor = True
        '
        'XQ160
        '
        Me.XQ160.AutoSize = True
        Me.XQ160.Location = New System.Drawing.Point(15, 86)
        Me.XQ160.Name = "XQ160"
        Me.XQ160.Size = New System.Drawing.Size(48, 16)
        Me.XQ160.TabIndex = 6
        Me.XQ160.Tag = "q"
        Me.XQ160.Text = "报表"
        Me.XQ160.UseVisualStyleBackColor = True
        '
        'XQ159
        '
        Me.XQ159.AutoSize = True
        Me.XQ159.Location = New System.Drawing.Point(16, 64)
        Me.XQ159.Name = "XQ159"
        Me.XQ159.Size = New System.Drawing.Size(48, 16)
        Me.XQ159.TabIndex = 4
        Me.XQ159.Tag = "q"
        Me.XQ159.Text = "查询"
        Me.XQ159.UseVisualStyleBackColor = True
        '
        'XQ158
        '
        Me.XQ158.AutoSize = True
        Me.XQ158.Location = New System.Drawing.Point(16, 42)
        Me.XQ158.Name = "XQ158"
        Me.XQ158.Size = New System.Drawing.Size(48, 16)
        Me.XQ158.TabIndex = 3
        Me.XQ158.Tag = "q"
        Me.XQ158.Text = "修改"
        Me.XQ158.UseVisualStyleBackColor = True
        '
        'XQ157
        '
        Me.XQ157.AutoSize = True
        Me.XQ157.Location = New System.Drawing.Point(16, 20)
        Me.XQ157.Name = "XQ157"
        Me.XQ157.Size = New System.Drawing.Size(48, 16)
        Me.XQ157.TabIndex = 2
        Me.XQ157.Tag = "q"
        Me.XQ157.Text = "新建"
        Me.XQ157.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.XQ156)
        Me.GroupBox24.Controls.Add(Me.XQ155)
        Me.GroupBox24.Controls.Add(Me.XQ154)
        Me.GroupBox24.Controls.Add(Me.XQ153)
        Me.GroupBox24.Controls.Add(Me.XQ152)
        Me.GroupBox24.Location = New System.Drawing.Point(343, 16)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(79, 135)
        Me.GroupBox24.TabIndex = 21
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "供应商信息"
        '
        'XQ156
        '
        Me.XQ156.AutoSize = True
        Me.XQ156.Location = New System.Drawing.Point(16, 108)
        Me.XQ156.Name = "XQ156"
        Me.XQ156.Size = New System.Drawing.Size(48, 16)
        Me.XQ156.TabIndex = 7
        Me.XQ156.Tag = "q"
        Me.XQ156.Text = "删除"
        Me.XQ156.UseVisualStyleBackColor = True
        '
        'XQ155
        '
        Me.XQ155.AutoSize = True
        Me.XQ155.Location = New System.Drawing.Point(16, 86)
        Me.XQ155.Name = "XQ155"
        Me.XQ155.Size = New System.Drawing.Size(48, 16)
        Me.XQ155.TabIndex = 6
        Me.XQ155.Tag = "q"
        Me.XQ155.Text = "报表"
        Me.XQ155.UseVisualStyleBackColor = True
        '
        'XQ154
        '
        Me.XQ154.AutoSize = True
        Me.XQ154.Location = New System.Drawing.Point(16, 64)
        Me.XQ154.Name = "XQ154"
        Me.XQ154.Size = New System.Drawing.Size(48, 16)
        Me.XQ154.TabIndex = 4
        Me.XQ154.Tag = "q"
        Me.XQ154.Text = "查询"
        Me.XQ154.UseVisualStyleBackColor = True
        '
        'XQ153
        '
        Me.XQ153.AutoSize = True
        Me.XQ153.Location = New System.Drawing.Point(16, 42)
        Me.XQ153.Name = "XQ153"
        Me.XQ153.Size = New System.Drawing.Size(48, 16)
        Me.XQ153.TabIndex = 3
        Me.XQ153.Tag = "q"
        Me.XQ153.Text = "修改"
        Me.XQ153.UseVisualStyleBackColor = True
        '
        'XQ152
        '
        Me.XQ152.AutoSize = True
        Me.XQ152.Location = New System.Drawing.Point(16, 20)
        Me.XQ152.Name = "XQ152"
        Me.XQ152.Size = New System.Drawing.Size(48, 16)
        Me.XQ152.TabIndex = 2
        Me.XQ152.Tag = "q"
        Me.XQ152.Text = "新建"
        Me.XQ152.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.XQ151)
        Me.GroupBox23.Controls.Add(Me.XQ150)
        Me.GroupBox23.Controls.Add(Me.XQ149)
        Me.GroupBox23.Controls.Add(Me.XQ148)
        Me.GroupBox23.Controls.Add(Me.XQ147)
        Me.GroupBox23.Location = New System.Drawing.Point(259, 16)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox23.TabIndex = 20
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "员工资料"
        '
        'XQ151
        '
        Me.XQ151.AutoSize = True
        Me.XQ151.Location = New System.Drawing.Point(16, 108)
        Me.XQ151.Name = "XQ151"
        Me.XQ151.Size = New System.Drawing.Size(48, 16)
        Me.XQ151.TabIndex = 7
        Me.XQ151.Tag = "q"
        Me.XQ151.Text = "删除"
        Me.XQ151.UseVisualStyleBackColor = True
        '
        'XQ150
        '
        Me.XQ150.AutoSize = True
        Me.XQ150.Location = New System.Drawing.Point(16, 86)
        Me.XQ150.Name = "XQ150"
        Me.XQ150.Size = New System.Drawing.Size(48, 16)
        Me.XQ150.TabIndex = 6
        Me.XQ150.Tag = "q"
        Me.XQ150.Text = "报表"
        Me.XQ150.UseVisualStyleBackColor = True
        '
        'XQ149
        '
        Me.XQ149.AutoSize = True
        Me.XQ149.Location = New System.Drawing.Point(16, 64)
        Me.XQ149.Name = "XQ149"
        Me.XQ149.Size = New System.Drawing.Size(48, 16)
        Me.XQ149.TabIndex = 4
        Me.XQ149.Tag = "q"
        Me.XQ149.Text = "查询"
        Me.XQ149.UseVisualStyleBackColor = True
        '
        'XQ148
        '
        Me.XQ148.AutoSize = True
        Me.XQ148.Location = New System.Drawing.Point(16, 42)
        Me.XQ148.Name = "XQ148"
        Me.XQ148.Size = New System.Drawing.Size(48, 16)
        Me.XQ148.TabIndex = 3
        Me.XQ148.Tag = "q"
        Me.XQ148.Text = "修改"
        Me.XQ148.UseVisualStyleBackColor = True
        '
        'XQ147
        '
        Me.XQ147.AutoSize = True
        Me.XQ147.Location = New System.Drawing.Point(16, 20)
        Me.XQ147.Name = "XQ147"
        Me.XQ147.Size = New System.Drawing.Size(48, 16)
        Me.XQ147.TabIndex = 2
        Me.XQ147.Tag = "q"
        Me.XQ147.Text = "新建"
        Me.XQ147.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(683, 352)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "采购管理"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.XQ42)
        Me.GroupBox7.Controls.Add(Me.XQ41)
        Me.GroupBox7.Controls.Add(Me.XQ40)
        Me.GroupBox7.Controls.Add(Me.XQ39)
        Me.GroupBox7.Controls.Add(Me.XQ38)
        Me.GroupBox7.Controls.Add(Me.XQ37)
        Me.GroupBox7.Location = New System.Drawing.Point(7, 171)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox7.TabIndex = 16
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "采购退货"
        '
        'XQ42
        '
        Me.XQ42.AutoSize = True
        Me.XQ42.Location = New System.Drawing.Point(16, 130)
        Me.XQ42.Name = "XQ42"
        Me.XQ42.Size = New System.Drawing.Size(48, 16)
        Me.XQ42.TabIndex = 7
        Me.XQ42.Tag = "q"
        Me.XQ42.Text = "删除"
        Me.XQ42.UseVisualStyleBackColor = True
        '
        'XQ41
        '
        Me.XQ41.AutoSize = True
        Me.XQ41.Location = New System.Drawing.Point(16, 108)
        Me.XQ41.Name = "XQ41"
        Me.XQ41.Size = New System.Drawing.Size(48, 16)
        Me.XQ41.TabIndex = 6
        Me.XQ41.Tag = "q"
        Me.XQ41.Text = "报表"
        Me.XQ41.UseVisualStyleBackColor = True
        '
        'XQ40
        '
        Me.XQ40.AutoSize = True
        Me.XQ40.Location = New System.Drawing.Point(16, 86)
        Me.XQ40.Name = "XQ40"
        Me.XQ40.Size = New System.Drawing.Size(48, 16)
        Me.XQ40.TabIndex = 5
        Me.XQ40.Tag = "q"
        Me.XQ40.Text = "审核"
        Me.XQ40.UseVisualStyleBackColor = True
        '
        'XQ39
        '
        Me.XQ39.AutoSize = True
        Me.XQ39.Location = New System.Drawing.Point(16, 64)
        Me.XQ39.Name = "XQ39"
        Me.XQ39.Size = New System.Drawing.Size(48, 16)
        Me.XQ39.TabIndex = 4
        Me.XQ39.Tag = "q"
        Me.XQ39.Text = "查询"
        Me.XQ39.UseVisualStyleBackColor = True
        '
        'XQ38
        '
        Me.XQ38.AutoSize = True
        Me.XQ38.Location = New System.Drawing.Point(16, 42)
        Me.XQ38.Name = "XQ38"
        Me.XQ38.Size = New System.Drawing.Size(48, 16)
        Me.XQ38.TabIndex = 3
        Me.XQ38.Tag = "q"
        Me.XQ38.Text = "修改"
        Me.XQ38.UseVisualStyleBackColor = True
        '
        'XQ37
        '
        Me.XQ37.AutoSize = True
        Me.XQ37.Location = New System.Drawing.Point(16, 20)
        Me.XQ37.Name = "XQ37"
        Me.XQ37.Size = New System.Drawing.Size(48, 16)
        Me.XQ37.TabIndex = 2
        Me.XQ37.Tag = "q"
        Me.XQ37.Text = "新建"
        Me.XQ37.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.XQ36)
        Me.GroupBox6.Controls.Add(Me.XQ35)
        Me.GroupBox6.Controls.Add(Me.XQ34)
        Me.GroupBox6.Controls.Add(Me.XQ33)
        Me.GroupBox6.Controls.Add(Me.XQ32)
        Me.GroupBox6.Controls.Add(Me.XQ31)
        Me.GroupBox6.Location = New System.Drawing.Point(111, 171)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox6.TabIndex = 15
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "采购到货"
        '
        'XQ36
        '
        Me.XQ36.AutoSize = True
        Me.XQ36.Location = New System.Drawing.Point(16, 130)
        Me.XQ36.Name = "XQ36"
        Me.XQ36.Size = New System.Drawing.Size(48, 16)
        Me.XQ36.TabIndex = 7
        Me.XQ36.Tag = "q"
        Me.XQ36.Text = "删除"
        Me.XQ36.UseVisualStyleBackColor = True
        '
        'XQ35
        '
        Me.XQ35.AutoSize = True
        Me.XQ35.Location = New System.Drawing.Point(16, 108)
        Me.XQ35.Name = "XQ35"
        Me.XQ35.Size = New System.Drawing.Size(48, 16)
        Me.XQ35.TabIndex = 6
        Me.XQ35.Tag = "q"
        Me.XQ35.Text = "报表"
        Me.XQ35.UseVisualStyleBackColor = True
        '
        'XQ34
        '
        Me.XQ34.AutoSize = True
        Me.XQ34.Location = New System.Drawing.Point(16, 86)
        Me.XQ34.Name = "XQ34"
        Me.XQ34.Size = New System.Drawing.Size(48, 16)
        Me.XQ34.TabIndex = 5
        Me.XQ34.Tag = "q"
        Me.XQ34.Text = "审核"
        Me.XQ34.UseVisualStyleBackColor = True
        '
        'XQ33
        '
        Me.XQ33.AutoSize = True
        Me.XQ33.Location = New System.Drawing.Point(16, 64)
        Me.XQ33.Name = "XQ33"
        Me.XQ33.Size = New System.Drawing.Size(48, 16)
        Me.XQ33.TabIndex = 4
        Me.XQ33.Tag = "q"
        Me.XQ33.Text = "查询"
        Me.XQ33.UseVisualStyleBackColor = True
        '
        'XQ32
        '
        Me.XQ32.AutoSize = True
        Me.XQ32.Location = New System.Drawing.Point(16, 42)
        Me.XQ32.Name = "XQ32"
        Me.XQ32.Size = New System.Drawing.Size(48, 16)
        Me.XQ32.TabIndex = 3
        Me.XQ32.Tag = "q"
        Me.XQ32.Text = "修改"
        Me.XQ32.UseVisualStyleBackColor = True
        '
        'XQ31
        '
        Me.XQ31.AutoSize = True
        Me.XQ31.Location = New System.Drawing.Point(16, 20)
        Me.XQ31.Name = "XQ31"
        Me.XQ31.Size = New System.Drawing.Size(48, 16)
        Me.XQ31.TabIndex = 2
        Me.XQ31.Tag = "q"
        Me.XQ31.Text = "新建"
        Me.XQ31.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.XQ30)
        Me.GroupBox5.Controls.Add(Me.XQ29)
        Me.GroupBox5.Controls.Add(Me.XQ28)
        Me.GroupBox5.Controls.Add(Me.XQ27)
        Me.GroupBox5.Controls.Add(Me.XQ26)
        Me.GroupBox5.Controls.Add(Me.XQ25)
        Me.GroupBox5.Location = New System.Drawing.Point(224, 171)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "采购订单"
        '
        'XQ30
        '
        Me.XQ30.AutoSize = True
        Me.XQ30.Location = New System.Drawing.Point(16, 130)
        Me.XQ30.Name = "XQ30"
        Me.XQ30.Size = New System.Drawing.Size(48, 16)
        Me.XQ30.TabIndex = 7
        Me.XQ30.Tag = "q"
        Me.XQ30.Text = "删除"
        Me.XQ30.UseVisualStyleBackColor = True
        '
        'XQ29
        '
        Me.XQ29.AutoSize = True
        Me.XQ29.Location = New System.Drawing.Point(16, 108)
        Me.XQ29.Name = "XQ29"
        Me.XQ29.Size = New System.Drawing.Size(48, 16)
        Me.XQ29.TabIndex = 6
        Me.XQ29.Tag = "q"
        Me.XQ29.Text = "报表"
        Me.XQ29.UseVisualStyleBackColor = True
        '
        'XQ28
        '
        Me.XQ28.AutoSize = True
        Me.XQ28.Location = New System.Drawing.Point(16, 86)
        Me.XQ28.Name = "XQ28"
        Me.XQ28.Size = New System.Drawing.Size(48, 16)
        Me.XQ28.TabIndex = 5
        Me.XQ28.Tag = "q"
        Me.XQ28.Text = "审核"
        Me.XQ28.UseVisualStyleBackColor = True
        '
        'XQ27
        '
        Me.XQ27.AutoSize = True
        Me.XQ27.Location = New System.Drawing.Point(16, 64)
        Me.XQ27.Name = "XQ27"
        Me.XQ27.Size = New System.Drawing.Size(48, 16)
        Me.XQ27.TabIndex = 4
        Me.XQ27.Tag = "q"
        Me.XQ27.Text = "查询"
        Me.XQ27.UseVisualStyleBackColor = True
        '
        'XQ26
        '
        Me.XQ26.AutoSize = True
        Me.XQ26.Location = New System.Drawing.Point(16, 42)
        Me.XQ26.Name = "XQ26"
        Me.XQ26.Size = New System.Drawing.Size(48, 16)
        Me.XQ26.TabIndex = 3
        Me.XQ26.Tag = "q"
        Me.XQ26.Text = "修改"
        Me.XQ26.UseVisualStyleBackColor = True
        '
        'XQ25
        '
        Me.XQ25.AutoSize = True
        Me.XQ25.Location = New System.Drawing.Point(16, 20)
        Me.XQ25.Name = "XQ25"
        Me.XQ25.Size = New System.Drawing.Size(48, 16)
        Me.XQ25.TabIndex = 2
        Me.XQ25.Tag = "q"
        Me.XQ25.Text = "新建"
        Me.XQ25.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.XQ24)
        Me.GroupBox4.Controls.Add(Me.XQ23)
        Me.GroupBox4.Controls.Add(Me.XQ22)
        Me.GroupBox4.Controls.Add(Me.XQ21)
        Me.GroupBox4.Controls.Add(Me.XQ20)
        Me.GroupBox4.Controls.Add(Me.XQ19)
        Me.GroupBox4.Location = New System.Drawing.Point(224, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "采购合同"
        '
        'XQ24
        '
        Me.XQ24.AutoSize = True
        Me.XQ24.Location = New System.Drawing.Point(16, 130)
        Me.XQ24.Name = "XQ24"
        Me.XQ24.Size = New System.Drawing.Size(48, 16)
        Me.XQ24.TabIndex = 7
        Me.XQ24.Tag = "q"
        Me.XQ24.Text = "删除"
        Me.XQ24.UseVisualStyleBackColor = True
        '
        'XQ23
        '
        Me.XQ23.AutoSize = True
        Me.XQ23.Location = New System.Drawing.Point(16, 108)
        Me.XQ23.Name = "XQ23"
        Me.XQ23.Size = New System.Drawing.Size(48, 16)
        Me.XQ23.TabIndex = 6
        Me.XQ23.Tag = "q"
        Me.XQ23.Text = "报表"
        Me.XQ23.UseVisualStyleBackColor = True
        '
        'XQ22
        '
        Me.XQ22.AutoSize = True
        Me.XQ22.Location = New System.Drawing.Point(16, 86)
        Me.XQ22.Name = "XQ22"
        Me.XQ22.Size = New System.Drawing.Size(48, 16)
        Me.XQ22.TabIndex = 5
        Me.XQ22.Tag = "q"
        Me.XQ22.Text = "审核"
        Me.XQ22.UseVisualStyleBackColor = True
        '
        'XQ21
        '
        Me.XQ21.AutoSize = True
        Me.XQ21.Location = New System.Drawing.Point(16, 64)
        Me.XQ21.Name = "XQ21"
        Me.XQ21.Size = New System.Drawing.Size(48, 16)
        Me.XQ21.TabIndex = 4
        Me.XQ21.Tag = "q"
        Me.XQ21.Text = "查询"
        Me.XQ21.UseVisualStyleBackColor = True
        '
        'XQ20
        '
        Me.XQ20.AutoSize = True
        Me.XQ20.Location = New System.Drawing.Point(16, 42)
        Me.XQ20.Name = "XQ20"
        Me.XQ20.Size = New System.Drawing.Size(48, 16)
        Me.XQ20.TabIndex = 3
        Me.XQ20.Tag = "q"
        Me.XQ20.Text = "修改"
        Me.XQ20.UseVisualStyleBackColor = True
        '
        'XQ19
        '
        Me.XQ19.AutoSize = True
        Me.XQ19.Location = New System.Drawing.Point(16, 20)
        Me.XQ19.Name = "XQ19"
        Me.XQ19.Size = New System.Drawing.Size(48, 16)
        Me.XQ19.TabIndex = 2
        Me.XQ19.Tag = "q"
        Me.XQ19.Text = "新建"
        Me.XQ19.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.XQ18)
        Me.GroupBox3.Controls.Add(Me.XQ17)
        Me.GroupBox3.Controls.Add(Me.XQ16)
        Me.GroupBox3.Controls.Add(Me.XQ15)
        Me.GroupBox3.Controls.Add(Me.XQ14)
        Me.GroupBox3.Controls.Add(Me.XQ13)
        Me.GroupBox3.Location = New System.Drawing.Point(338, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(81, 156)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "供应商选择"
        '
        'XQ18
        '
        Me.XQ18.AutoSize = True
        Me.XQ18.Location = New System.Drawing.Point(16, 130)
        Me.XQ18.Name = "XQ18"
        Me.XQ18.Size = New System.Drawing.Size(48, 16)
        Me.XQ18.TabIndex = 7
        Me.XQ18.Tag = "q"
        Me.XQ18.Text = "删除"
        Me.XQ18.UseVisualStyleBackColor = True
        '
        'XQ17
        '
        Me.XQ17.AutoSize = True
        Me.XQ17.Location = New System.Drawing.Point(16, 108)
        Me.XQ17.Name = "XQ17"
        Me.XQ17.Size = New System.Drawing.Size(48, 16)
        Me.XQ17.TabIndex = 6
        Me.XQ17.Tag = "q"
        Me.XQ17.Text = "报表"
        Me.XQ17.UseVisualStyleBackColor = True
        '
        'XQ16
        '
        Me.XQ16.AutoSize = True
        Me.XQ16.Location = New System.Drawing.Point(16, 86)
        Me.XQ16.Name = "XQ16"
        Me.XQ16.Size = New System.Drawing.Size(48, 16)
        Me.XQ16.TabIndex = 5
        Me.XQ16.Tag = "q"
        Me.XQ16.Text = "审核"
        Me.XQ16.UseVisualStyleBackColor = True
        '
        'XQ15
        '
        Me.XQ15.AutoSize = True
        Me.XQ15.Location = New System.Drawing.Point(16, 64)
        Me.XQ15.Name = "XQ15"
        Me.XQ15.Size = New System.Drawing.Size(48, 16)
        Me.XQ15.TabIndex = 4
        Me.XQ15.Tag = "q"
        Me.XQ15.Text = "查询"
        Me.XQ15.UseVisualStyleBackColor = True
        '
        'XQ14
        '
        Me.XQ14.AutoSize = True
        Me.XQ14.Location = New System.Drawing.Point(16, 42)
        Me.XQ14.Name = "XQ14"
        Me.XQ14.Size = New System.Drawing.Size(48, 16)
        Me.XQ14.TabIndex = 3
        Me.XQ14.Tag = "q"
        Me.XQ14.Text = "修改"
        Me.XQ14.UseVisualStyleBackColor = True
        '
        'XQ13
        '
        Me.XQ13.AutoSize = True
        Me.XQ13.Location = New System.Drawing.Point(16, 20)
        Me.XQ13.Name = "XQ13"
        Me.XQ13.Size = New System.Drawing.Size(48, 16)
        Me.XQ13.TabIndex = 2
        Me.XQ13.Tag = "q"
        Me.XQ13.Text = "新建"
        Me.XQ13.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.XQ12)
        Me.GroupBox2.Controls.Add(Me.XQ11)
        Me.GroupBox2.Controls.Add(Me.XQ10)
        Me.GroupBox2.Controls.Add(Me.XQ9)
        Me.GroupBox2.Controls.Add(Me.XQ8)
        Me.GroupBox2.Controls.Add(Me.XQ7)
        Me.GroupBox2.Location = New System.Drawing.Point(111, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "采购询价"
        '
        'XQ12
        '
        Me.XQ12.AutoSize = True
        Me.XQ12.Location = New System.Drawing.Point(16, 130)
        Me.XQ12.Name = "XQ12"
        Me.XQ12.Size = New System.Drawing.Size(48, 16)
        Me.XQ12.TabIndex = 7
        Me.XQ12.Tag = "q"
        Me.XQ12.Text = "删除"
        Me.XQ12.UseVisualStyleBackColor = True
        '
        'XQ11
        '
        Me.XQ11.AutoSize = True
        Me.XQ11.Location = New System.Drawing.Point(16, 108)
        Me.XQ11.Name = "XQ11"
        Me.XQ11.Size = New System.Drawing.Size(48, 16)
        Me.XQ11.TabIndex = 6
        Me.XQ11.Tag = "q"
        Me.XQ11.Text = "报表"
        Me.XQ11.UseVisualStyleBackColor = True
        '
        'XQ10
        '
        Me.XQ10.AutoSize = True
        Me.XQ10.Location = New System.Drawing.Point(16, 86)
        Me.XQ10.Name = "XQ10"
        Me.XQ10.Size = New System.Drawing.Size(48, 16)
        Me.XQ10.TabIndex = 5
        Me.XQ10.Tag = "q"
        Me.XQ10.Text = "审核"
        Me.XQ10.UseVisualStyleBackColor = True
        '
        'XQ9
        '
        Me.XQ9.AutoSize = True
        Me.XQ9.Location = New System.Drawing.Point(16, 64)
        Me.XQ9.Name = "XQ9"
        Me.XQ9.Size = New System.Drawing.Size(48, 16)
        Me.XQ9.TabIndex = 4
        Me.XQ9.Tag = "q"
        Me.XQ9.Text = "查询"
        Me.XQ9.UseVisualStyleBackColor = True
        '
        'XQ8
        '
        Me.XQ8.AutoSize = True
        Me.XQ8.Location = New System.Drawing.Point(16, 42)
        Me.XQ8.Name = "XQ8"
        Me.XQ8.Size = New System.Drawing.Size(48, 16)
        Me.XQ8.TabIndex = 3
        Me.XQ8.Tag = "q"
        Me.XQ8.Text = "修改"
        Me.XQ8.UseVisualStyleBackColor = True
        '
        'XQ7
        '
        Me.XQ7.AutoSize = True
        Me.XQ7.Location = New System.Drawing.Point(16, 20)
        Me.XQ7.Name = "XQ7"
        Me.XQ7.Size = New System.Drawing.Size(48, 16)
        Me.XQ7.TabIndex = 2
        Me.XQ7.Tag = "q"
        Me.XQ7.Text = "新建"
        Me.XQ7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.XQ6)
        Me.GroupBox1.Controls.Add(Me.XQ5)
        Me.GroupBox1.Controls.Add(Me.XQ4)
        Me.GroupBox1.Controls.Add(Me.XQ3)
        Me.GroupBox1.Controls.Add(Me.XQ2)
        Me.GroupBox1.Controls.Add(Me.XQ1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "采购申请"
        '
        'XQ6
        '
        Me.XQ6.AutoSize = True
        Me.XQ6.Location = New System.Drawing.Point(16, 130)
        Me.XQ6.Name = "XQ6"
        Me.XQ6.Size = New System.Drawing.Size(48, 16)
        Me.XQ6.TabIndex = 7
        Me.XQ6.Tag = "q"
        Me.XQ6.Text = "删除"
        Me.XQ6.UseVisualStyleBackColor = True
        '
        'XQ5
        '
        Me.XQ5.AutoSize = True
        Me.XQ5.Location = New System.Drawing.Point(16, 108)
        Me.XQ5.Name = "XQ5"
        Me.XQ5.Size = New System.Drawing.Size(48, 16)
        Me.XQ5.TabIndex = 6
        Me.XQ5.Tag = "q"
        Me.XQ5.Text = "报表"
        Me.XQ5.UseVisualStyleBackColor = True
        '
        'XQ4
        '
        Me.XQ4.AutoSize = True
        Me.XQ4.Location = New System.Drawing.Point(16, 86)
        Me.XQ4.Name = "XQ4"
        Me.XQ4.Size = New System.Drawing.Size(48, 16)
        Me.XQ4.TabIndex = 5
        Me.XQ4.Tag = "q"
        Me.XQ4.Text = "审核"
        Me.XQ4.UseVisualStyleBackColor = True
        '
        'XQ3
        '
        Me.XQ3.AutoSize = True
        Me.XQ3.Location = New System.Drawing.Point(16, 64)
        Me.XQ3.Name = "XQ3"
        Me.XQ3.Size = New System.Drawing.Size(48, 16)
        Me.XQ3.TabIndex = 4
        Me.XQ3.Tag = "q"
        Me.XQ3.Text = "查询"
        Me.XQ3.UseVisualStyleBackColor = True
        '
        'XQ2
        '
        Me.XQ2.AutoSize = True
        Me.XQ2.Location = New System.Drawing.Point(16, 42)
        Me.XQ2.Name = "XQ2"
        Me.XQ2.Size = New System.Drawing.Size(48, 16)
        Me.XQ2.TabIndex = 3
        Me.XQ2.Tag = "q"
        Me.XQ2.Text = "修改"
        Me.XQ2.UseVisualStyleBackColor = True
        '
        'XQ1
        '
        Me.XQ1.AutoSize = True
        Me.XQ1.Location = New System.Drawing.Point(16, 20)
        Me.XQ1.Name = "XQ1"
        Me.XQ1.Size = New System.Drawing.Size(48, 16)
        Me.XQ1.TabIndex = 2
        Me.XQ1.Tag = "q"
        Me.XQ1.Text = "新建"
        Me.XQ1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(683, 352)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "库存管理"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.XQ78)
        Me.GroupBox13.Controls.Add(Me.XQ77)
        Me.GroupBox13.Controls.Add(Me.XQ76)
        Me.GroupBox13.Controls.Add(Me.XQ75)
        Me.GroupBox13.Controls.Add(Me.XQ74)
        Me.GroupBox13.Controls.Add(Me.XQ73)
        Me.GroupBox13.Location = New System.Drawing.Point(7, 171)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox13.TabIndex = 16
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "库存明细"
        '
        'XQ78
        '
        Me.XQ78.AutoSize = True
        Me.XQ78.Location = New System.Drawing.Point(16, 130)
        Me.XQ78.Name = "XQ78"
        Me.XQ78.Size = New System.Drawing.Size(48, 16)
        Me.XQ78.TabIndex = 7
        Me.XQ78.Tag = "q"
        Me.XQ78.Text = "删除"
        Me.XQ78.UseVisualStyleBackColor = True
        Me.XQ78.Visible = False
        '
        'XQ77
        '
        Me.XQ77.AutoSize = True
        Me.XQ77.Location = New System.Drawing.Point(16, 108)
        Me.XQ77.Name = "XQ77"
        Me.XQ77.Size = New System.Drawing.Size(48, 16)
        Me.XQ77.TabIndex = 6
        Me.XQ77.Tag = "q"
        Me.XQ77.Text = "报表"
        Me.XQ77.UseVisualStyleBackColor = True
        '
        'XQ76
        '
        Me.XQ76.AutoSize = True
        Me.XQ76.Location = New System.Drawing.Point(16, 86)
        Me.XQ76.Name = "XQ76"
        Me.XQ76.Size = New System.Drawing.Size(48, 16)
        Me.XQ76.TabIndex = 5
        Me.XQ76.Tag = "q"
        Me.XQ76.Text = "审核"
        Me.XQ76.UseVisualStyleBackColor = True
        Me.XQ76.Visible = False
        '
        'XQ75
        '
        Me.XQ75.AutoSize = True
        Me.XQ75.Location = New System.Drawing.Point(16, 64)
        Me.XQ75.Name = "XQ75"
        Me.XQ75.Size = New System.Drawing.Size(48, 16)
        Me.XQ75.TabIndex = 4
        Me.XQ75.Tag = "q"
        Me.XQ75.Text = "查询"
        Me.XQ75.UseVisualStyleBackColor = True
        '
        'XQ74
        '
        Me.XQ74.AutoSize = True
        Me.XQ74.Location = New System.Drawing.Point(16, 42)
        Me.XQ74.Name = "XQ74"
        Me.XQ74.Size = New System.Drawing.Size(48, 16)
        Me.XQ74.TabIndex = 3
        Me.XQ74.Tag = "q"
        Me.XQ74.Text = "修改"
        Me.XQ74.UseVisualStyleBackColor = True
        Me.XQ74.Visible = False
        '
        'XQ73
        '
        Me.XQ73.AutoSize = True
        Me.XQ73.Location = New System.Drawing.Point(16, 20)
        Me.XQ73.Name = "XQ73"
        Me.XQ73.Size = New System.Drawing.Size(48, 16)
        Me.XQ73.TabIndex = 2
        Me.XQ73.Tag = "q"
        Me.XQ73.Text = "新建"
        Me.XQ73.UseVisualStyleBackColor = True
        Me.XQ73.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.XQ72)
        Me.GroupBox12.Controls.Add(Me.XQ71)
        Me.GroupBox12.Controls.Add(Me.XQ70)
        Me.GroupBox12.Controls.Add(Me.XQ69)
        Me.GroupBox12.Controls.Add(Me.XQ68)
        Me.GroupBox12.Controls.Add(Me.XQ67)
        Me.GroupBox12.Location = New System.Drawing.Point(120, 171)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox12.TabIndex = 15
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "当前库存"
        '
        'XQ72
        '
        Me.XQ72.AutoSize = True
        Me.XQ72.Location = New System.Drawing.Point(16, 130)
        Me.XQ72.Name = "XQ72"
        Me.XQ72.Size = New System.Drawing.Size(48, 16)
        Me.XQ72.TabIndex = 7
        Me.XQ72.Tag = "q"
        Me.XQ72.Text = "删除"
        Me.XQ72.UseVisualStyleBackColor = True
        Me.XQ72.Visible = False
        '
        'XQ71
        '
        Me.XQ71.AutoSize = True
        Me.XQ71.Location = New System.Drawing.Point(16, 108)
        Me.XQ71.Name = "XQ71"
        Me.XQ71.Size = New System.Drawing.Size(48, 16)
        Me.XQ71.TabIndex = 6
        Me.XQ71.Tag = "q"
        Me.XQ71.Text = "报表"
        Me.XQ71.UseVisualStyleBackColor = True
        '
        'XQ70
        '
        Me.XQ70.AutoSize = True
        Me.XQ70.Location = New System.Drawing.Point(16, 86)
        Me.XQ70.Name = "XQ70"
        Me.XQ70.Size = New System.Drawing.Size(48, 16)
        Me.XQ70.TabIndex = 5
        Me.XQ70.Tag = "q"
        Me.XQ70.Text = "审核"
        Me.XQ70.UseVisualStyleBackColor = True
        Me.XQ70.Visible = False
        '
        'XQ69
        '
        Me.XQ69.AutoSize = True
        Me.XQ69.Location = New System.Drawing.Point(16, 64)
        Me.XQ69.Name = "XQ69"
        Me.XQ69.Size = New System.Drawing.Size(48, 16)
        Me.XQ69.TabIndex = 4
        Me.XQ69.Tag = "q"
        Me.XQ69.Text = "查询"
        Me.XQ69.UseVisualStyleBackColor = True
        '
        'XQ68
        '
        Me.XQ68.AutoSize = True
        Me.XQ68.Location = New System.Drawing.Point(16, 42)
        Me.XQ68.Name = "XQ68"
        Me.XQ68.Size = New System.Drawing.Size(48, 16)
        Me.XQ68.TabIndex = 3
        Me.XQ68.Tag = "q"
        Me.XQ68.Text = "修改"
        Me.XQ68.UseVisualStyleBackColor = True
        Me.XQ68.Visible = False
        '
        'XQ67
        '
        Me.XQ67.AutoSize = True
        Me.XQ67.Location = New System.Drawing.Point(16, 20)
        Me.XQ67.Name = "XQ67"
        Me.XQ67.Size = New System.Drawing.Size(48, 16)
        Me.XQ67.TabIndex = 2
        Me.XQ67.Tag = "q"
        Me.XQ67.Text = "新建"
        Me.XQ67.UseVisualStyleBackColor = True
        Me.XQ67.Visible = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.XQ66)
        Me.GroupBox11.Controls.Add(Me.XQ65)
        Me.GroupBox11.Controls.Add(Me.XQ64)
        Me.GroupBox11.Controls.Add(Me.XQ63)
        Me.GroupBox11.Controls.Add(Me.XQ62)
        Me.GroupBox11.Controls.Add(Me.XQ61)
        Me.GroupBox11.Location = New System.Drawing.Point(353, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox11.TabIndex = 14
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "盘点"
        '
        'XQ66
        '
        Me.XQ66.AutoSize = True
        Me.XQ66.Location = New System.Drawing.Point(16, 130)
        Me.XQ66.Name = "XQ66"
        Me.XQ66.Size = New System.Drawing.Size(48, 16)
        Me.XQ66.TabIndex = 7
        Me.XQ66.Tag = "q"
        Me.XQ66.Text = "删除"
        Me.XQ66.UseVisualStyleBackColor = True
        '
        'XQ65
        '
        Me.XQ65.AutoSize = True
        Me.XQ65.Location = New System.Drawing.Point(16, 108)
        Me.XQ65.Name = "XQ65"
        Me.XQ65.Size = New System.Drawing.Size(48, 16)
        Me.XQ65.TabIndex = 6
        Me.XQ65.Tag = "q"
        Me.XQ65.Text = "报表"
        Me.XQ65.UseVisualStyleBackColor = True
        '
        'XQ64
        '
        Me.XQ64.AutoSize = True
        Me.XQ64.Location = New System.Drawing.Point(16, 86)
        Me.XQ64.Name = "XQ64"
        Me.XQ64.Size = New System.Drawing.Size(48, 16)
        Me.XQ64.TabIndex = 5
        Me.XQ64.Tag = "q"
        Me.XQ64.Text = "审核"
        Me.XQ64.UseVisualStyleBackColor = True
        '
        'XQ63
        '
        Me.XQ63.AutoSize = True
        Me.XQ63.Location = New System.Drawing.Point(16, 64)
        Me.XQ63.Name = "XQ63"
        Me.XQ63.Size = New System.Drawing.Size(48, 16)
        Me.XQ63.TabIndex = 4
        Me.XQ63.Tag = "q"
        Me.XQ63.Text = "查询"
        Me.XQ63.UseVisualStyleBackColor = True
        '
        'XQ62
        '
        Me.XQ62.AutoSize = True
        Me.XQ62.Location = New System.Drawing.Point(16, 42)
        Me.XQ62.Name = "XQ62"
        Me.XQ62.Size = New System.Drawing.Size(48, 16)
        Me.XQ62.TabIndex = 3
        Me.XQ62.Tag = "q"
        Me.XQ62.Text = "修改"
        Me.XQ62.UseVisualStyleBackColor = True
        '
        'XQ61
        '
        Me.XQ61.AutoSize = True
        Me.XQ61.Location = New System.Drawing.Point(16, 20)
        Me.XQ61.Name = "XQ61"
        Me.XQ61.Size = New System.Drawing.Size(48, 16)
        Me.XQ61.TabIndex = 2
        Me.XQ61.Tag = "q"
        Me.XQ61.Text = "新建"
        Me.XQ61.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.XQ60)
        Me.GroupBox10.Controls.Add(Me.XQ59)
        Me.GroupBox10.Controls.Add(Me.XQ58)
        Me.GroupBox10.Controls.Add(Me.XQ57)
        Me.GroupBox10.Controls.Add(Me.XQ56)
        Me.GroupBox10.Controls.Add(Me.XQ55)
        Me.GroupBox10.Location = New System.Drawing.Point(239, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox10.TabIndex = 13
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "转库"
        '
        'XQ60
        '
        Me.XQ60.AutoSize = True
        Me.XQ60.Location = New System.Drawing.Point(16, 130)
        Me.XQ60.Name = "XQ60"
        Me.XQ60.Size = New System.Drawing.Size(48, 16)
        Me.XQ60.TabIndex = 7
        Me.XQ60.Tag = "q"
        Me.XQ60.Text = "删除"
        Me.XQ60.UseVisualStyleBackColor = True
        '
        'XQ59
        '
        Me.XQ59.AutoSize = True
        Me.XQ59.Location = New System.Drawing.Point(16, 108)
        Me.XQ59.Name = "XQ59"
        Me.XQ59.Size = New System.Drawing.Size(48, 16)
        Me.XQ59.TabIndex = 6
        Me.XQ59.Tag = "q"
        Me.XQ59.Text = "报表"
        Me.XQ59.UseVisualStyleBackColor = True
        '
        'XQ58
        '
        Me.XQ58.AutoSize = True
        Me.XQ58.Location = New System.Drawing.Point(16, 86)
        Me.XQ58.Name = "XQ58"
        Me.XQ58.Size = New System.Drawing.Size(48, 16)
        Me.XQ58.TabIndex = 5
        Me.XQ58.Tag = "q"
        Me.XQ58.Text = "审核"
        Me.XQ58.UseVisualStyleBackColor = True
        '
        'XQ57
        '
        Me.XQ57.AutoSize = True
        Me.XQ57.Location = New System.Drawing.Point(16, 64)
        Me.XQ57.Name = "XQ57"
        Me.XQ57.Size = New System.Drawing.Size(48, 16)
        Me.XQ57.TabIndex = 4
        Me.XQ57.Tag = "q"
        Me.XQ57.Text = "查询"
        Me.XQ57.UseVisualStyleBackColor = True
        '
        'XQ56
        '
        Me.XQ56.AutoSize = True
        Me.XQ56.Location = New System.Drawing.Point(16, 42)
        Me.XQ56.Name = "XQ56"
        Me.XQ56.Size = New System.Drawing.Size(48, 16)
        Me.XQ56.TabIndex = 3
        Me.XQ56.Tag = "q"
        Me.XQ56.Text = "修改"
        Me.XQ56.UseVisualStyleBackColor = True
        '
        'XQ55
        '
        Me.XQ55.AutoSize = True
        Me.XQ55.Location = New System.Drawing.Point(16, 20)
        Me.XQ55.Name = "XQ55"
        Me.XQ55.Size = New System.Drawing.Size(48, 16)
        Me.XQ55.TabIndex = 2
        Me.XQ55.Tag = "q"
        Me.XQ55.Text = "新建"
        Me.XQ55.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.XQ54)
        Me.GroupBox9.Controls.Add(Me.XQ53)
        Me.GroupBox9.Controls.Add(Me.XQ52)
        Me.GroupBox9.Controls.Add(Me.XQ51)
        Me.GroupBox9.Controls.Add(Me.XQ50)
        Me.GroupBox9.Controls.Add(Me.XQ49)
        Me.GroupBox9.Location = New System.Drawing.Point(120, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox9.TabIndex = 12
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "出库"
        '
        'XQ54
        '
        Me.XQ54.AutoSize = True
        Me.XQ54.Location = New System.Drawing.Point(16, 130)
        Me.XQ54.Name = "XQ54"
        Me.XQ54.Size = New System.Drawing.Size(48, 16)
        Me.XQ54.TabIndex = 7
        Me.XQ54.Tag = "q"
        Me.XQ54.Text = "删除"
        Me.XQ54.UseVisualStyleBackColor = True
        '
        'XQ53
        '
        Me.XQ53.AutoSize = True
        Me.XQ53.Location = New System.Drawing.Point(16, 108)
        Me.XQ53.Name = "XQ53"
        Me.XQ53.Size = New System.Drawing.Size(48, 16)
        Me.XQ53.TabIndex = 6
        Me.XQ53.Tag = "q"
        Me.XQ53.Text = "报表"
        Me.XQ53.UseVisualStyleBackColor = True
        '
        'XQ52
        '
        Me.XQ52.AutoSize = True
        Me.XQ52.Location = New System.Drawing.Point(16, 86)
        Me.XQ52.Name = "XQ52"
        Me.XQ52.Size = New System.Drawing.Size(48, 16)
        Me.XQ52.TabIndex = 5
        Me.XQ52.Tag = "q"
        Me.XQ52.Text = "审核"
        Me.XQ52.UseVisualStyleBackColor = True
        '
        'XQ51
        '
        Me.XQ51.AutoSize = True
        Me.XQ51.Location = New System.Drawing.Point(16, 64)
        Me.XQ51.Name = "XQ51"
        Me.XQ51.Size = New System.Drawing.Size(48, 16)
        Me.XQ51.TabIndex = 4
        Me.XQ51.Tag = "q"
        Me.XQ51.Text = "查询"
        Me.XQ51.UseVisualStyleBackColor = True
        '
        'XQ50
        '
        Me.XQ50.AutoSize = True
        Me.XQ50.Location = New System.Drawing.Point(16, 42)
        Me.XQ50.Name = "XQ50"
        Me.XQ50.Size = New System.Drawing.Size(48, 16)
        Me.XQ50.TabIndex = 3
        Me.XQ50.Tag = "q"
        Me.XQ50.Text = "修改"
        Me.XQ50.UseVisualStyleBackColor = True
        '
        'XQ49
        '
        Me.XQ49.AutoSize = True
        Me.XQ49.Location = New System.Drawing.Point(16, 20)
        Me.XQ49.Name = "XQ49"
        Me.XQ49.Size = New System.Drawing.Size(48, 16)
        Me.XQ49.TabIndex = 2
        Me.XQ49.Tag = "q"
        Me.XQ49.Text = "新建"
        Me.XQ49.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.XQ48)
        Me.GroupBox8.Controls.Add(Me.XQ47)
        Me.GroupBox8.Controls.Add(Me.XQ46)
        Me.GroupBox8.Controls.Add(Me.XQ45)
        Me.GroupBox8.Controls.Add(Me.XQ44)
        Me.GroupBox8.Controls.Add(Me.XQ43)
        Me.GroupBox8.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "入库"
        '
        'XQ48
        '
        Me.XQ48.AutoSize = True
        Me.XQ48.Location = New System.Drawing.Point(16, 130)
        Me.XQ48.Name = "XQ48"
        Me.XQ48.Size = New System.Drawing.Size(48, 16)
        Me.XQ48.TabIndex = 7
        Me.XQ48.Tag = "q"
        Me.XQ48.Text = "删除"
        Me.XQ48.UseVisualStyleBackColor = True
        '
        'XQ47
        '
        Me.XQ47.AutoSize = True
        Me.XQ47.Location = New System.Drawing.Point(16, 108)
        Me.XQ47.Name = "XQ47"
        Me.XQ47.Size = New System.Drawing.Size(48, 16)
        Me.XQ47.TabIndex = 6
        Me.XQ47.Tag = "q"
        Me.XQ47.Text = "报表"
        Me.XQ47.UseVisualStyleBackColor = True
        '
        'XQ46
        '
        Me.XQ46.AutoSize = True
        Me.XQ46.Location = New System.Drawing.Point(16, 86)
        Me.XQ46.Name = "XQ46"
        Me.XQ46.Size = New System.Drawing.Size(48, 16)
        Me.XQ46.TabIndex = 5
        Me.XQ46.Tag = "q"
        Me.XQ46.Text = "审核"
        Me.XQ46.UseVisualStyleBackColor = True
        '
        'XQ45
        '
        Me.XQ45.AutoSize = True
        Me.XQ45.Location = New System.Drawing.Point(16, 64)
        Me.XQ45.Name = "XQ45"
        Me.XQ45.Size = New System.Drawing.Size(48, 16)
        Me.XQ45.TabIndex = 4
        Me.XQ45.Tag = "q"
        Me.XQ45.Text = "查询"
        Me.XQ45.UseVisualStyleBackColor = True
        '
        'XQ44
        '
        Me.XQ44.AutoSize = True
        Me.XQ44.Location = New System.Drawing.Point(16, 42)
        Me.XQ44.Name = "XQ44"
        Me.XQ44.Size = New System.Drawing.Size(48, 16)
        Me.XQ44.TabIndex = 3
        Me.XQ44.Tag = "q"
        Me.XQ44.Text = "修改"
        Me.XQ44.UseVisualStyleBackColor = True
        '
        'XQ43
        '
        Me.XQ43.AutoSize = True
        Me.XQ43.Location = New System.Drawing.Point(16, 20)
        Me.XQ43.Name = "XQ43"
        Me.XQ43.Size = New System.Drawing.Size(48, 16)
        Me.XQ43.TabIndex = 2
        Me.XQ43.Tag = "q"
        Me.XQ43.Text = "新建"
        Me.XQ43.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox47)
        Me.TabPage10.Controls.Add(Me.GroupBox48)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(683, 352)
        Me.TabPage10.TabIndex = 10
        Me.TabPage10.Text = "销售管理"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.XQ301)
        Me.GroupBox47.Controls.Add(Me.XQ300)
        Me.GroupBox47.Controls.Add(Me.XQ299)
        Me.GroupBox47.Controls.Add(Me.XQ298)
        Me.GroupBox47.Controls.Add(Me.XQ297)
        Me.GroupBox47.Controls.Add(Me.XQ296)
        Me.GroupBox47.Location = New System.Drawing.Point(134, 22)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(79, 156)
        Me.GroupBox47.TabIndex = 13
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "销售退货单"
        '
        'XQ301
        '
        Me.XQ301.AutoSize = True
        Me.XQ301.Location = New System.Drawing.Point(16, 130)
        Me.XQ301.Name = "XQ301"
        Me.XQ301.Size = New System.Drawing.Size(48, 16)
        Me.XQ301.TabIndex = 7
        Me.XQ301.Tag = "q"
        Me.XQ301.Text = "删除"
        Me.XQ301.UseVisualStyleBackColor = True
        '
        'XQ300
        '
        Me.XQ300.AutoSize = True
        Me.XQ300.Location = New System.Drawing.Point(16, 108)
        Me.XQ300.Name = "XQ300"
        Me.XQ300.Size = New System.Drawing.Size(48, 16)
        Me.XQ300.TabIndex = 6
        Me.XQ300.Tag = "q"
        Me.XQ300.Text = "报表"
        Me.XQ300.UseVisualStyleBackColor = True
        '
        'XQ299
        '
        Me.XQ299.AutoSize = True
        Me.XQ299.Location = New System.Drawing.Point(16, 86)
        Me.XQ299.Name = "XQ299"
        Me.XQ299.Size = New System.Drawing.Size(48, 16)
        Me.XQ299.TabIndex = 5
        Me.XQ299.Tag = "q"
        Me.XQ299.Text = "审核"
        Me.XQ299.UseVisualStyleBackColor = True
        '
        'XQ298
        '
        Me.XQ298.AutoSize = True
        Me.XQ298.Location = New System.Drawing.Point(16, 64)
        Me.XQ298.Name = "XQ298"
        Me.XQ298.Size = New System.Drawing.Size(48, 16)
        Me.XQ298.TabIndex = 4
        Me.XQ298.Tag = "q"
        Me.XQ298.Text = "查询"
        Me.XQ298.UseVisualStyleBackColor = True
        '
        'XQ297
        '
        Me.XQ297.AutoSize = True
        Me.XQ297.Location = New System.Drawing.Point(16, 42)
        Me.XQ297.Name = "XQ297"
        Me.XQ297.Size = New System.Drawing.Size(48, 16)
        Me.XQ297.TabIndex = 3
        Me.XQ297.Tag = "q"
        Me.XQ297.Text = "修改"
        Me.XQ297.UseVisualStyleBackColor = True
        '
        'XQ296
        '
        Me.XQ296.AutoSize = True
        Me.XQ296.Location = New System.Drawing.Point(16, 20)
        Me.XQ296.Name = "XQ296"
        Me.XQ296.Size = New System.Drawing.Size(48, 16)
        Me.XQ296.TabIndex = 2
        Me.XQ296.Tag = "q"
        Me.XQ296.Text = "新建"
        Me.XQ296.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.XQ295)
        Me.GroupBox48.Controls.Add(Me.XQ294)
        Me.GroupBox48.Controls.Add(Me.XQ293)
        Me.GroupBox48.Controls.Add(Me.XQ292)
        Me.GroupBox48.Controls.Add(Me.XQ291)
        Me.GroupBox48.Controls.Add(Me.XQ290)
        Me.GroupBox48.Location = New System.Drawing.Point(30, 22)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(78, 156)
        Me.GroupBox48.TabIndex = 12
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "销售单"
        '
        'XQ295
        '
        Me.XQ295.AutoSize = True
        Me.XQ295.Location = New System.Drawing.Point(16, 130)
        Me.XQ295.Name = "XQ295"
        Me.XQ295.Size = New System.Drawing.Size(48, 16)
        Me.XQ295.TabIndex = 7
        Me.XQ295.Tag = "q"
        Me.XQ295.Text = "删除"
        Me.XQ295.UseVisualStyleBackColor = True
        '
        'XQ294
        '
        Me.XQ294.AutoSize = True
        Me.XQ294.Location = New System.Drawing.Point(16, 108)
        Me.XQ294.Name = "XQ294"
        Me.XQ294.Size = New System.Drawing.Size(48, 16)
        Me.XQ294.TabIndex = 6
        Me.XQ294.Tag = "q"
        Me.XQ294.Text = "报表"
        Me.XQ294.UseVisualStyleBackColor = True
        '
        'XQ293
        '
        Me.XQ293.AutoSize = True
        Me.XQ293.Location = New System.Drawing.Point(16, 86)
        Me.XQ293.Name = "XQ293"
        Me.XQ293.Size = New System.Drawing.Size(48, 16)
        Me.XQ293.TabIndex = 5
        Me.XQ293.Tag = "q"
        Me.XQ293.Text = "审核"
        Me.XQ293.UseVisualStyleBackColor = True
        '
        'XQ292
        '
        Me.XQ292.AutoSize = True
        Me.XQ292.Location = New System.Drawing.Point(16, 64)
        Me.XQ292.Name = "XQ292"
        Me.XQ292.Size = New System.Drawing.Size(48, 16)
        Me.XQ292.TabIndex = 4
        Me.XQ292.Tag = "q"
        Me.XQ292.Text = "查询"
        Me.XQ292.UseVisualStyleBackColor = True
        '
        'XQ291
        '
        Me.XQ291.AutoSize = True
        Me.XQ291.Location = New System.Drawing.Point(16, 42)
        Me.XQ291.Name = "XQ291"
        Me.XQ291.Size = New System.Drawing.Size(48, 16)
        Me.XQ291.TabIndex = 3
        Me.XQ291.Tag = "q"
        Me.XQ291.Text = "修改"
        Me.XQ291.UseVisualStyleBackColor = True
        '
        'XQ290
        '
        Me.XQ290.AutoSize = True
        Me.XQ290.Location = New System.Drawing.Point(16, 20)
        Me.XQ290.Name = "XQ290"
        Me.XQ290.Size = New System.Drawing.Size(48, 16)
        Me.XQ290.TabIndex = 2
        Me.XQ290.Tag = "q"
        Me.XQ290.Text = "新建"
        Me.XQ290.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox49)
        Me.TabPage3.Controls.Add(Me.GroupBox31)
        Me.TabPage3.Controls.Add(Me.GroupBox22)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(683, 352)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "财务管理"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.XQ277)
        Me.GroupBox49.Controls.Add(Me.XQ276)
        Me.GroupBox49.Controls.Add(Me.XQ275)
        Me.GroupBox49.Controls.Add(Me.XQ274)
        Me.GroupBox49.Controls.Add(Me.XQ273)
        Me.GroupBox49.Controls.Add(Me.XQ272)
        Me.GroupBox49.Location = New System.Drawing.Point(430, 180)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(95, 156)
        Me.GroupBox49.TabIndex = 25
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "设置项目"
        '
        'XQ277
        '
        Me.XQ277.AutoSize = True
        Me.XQ277.Location = New System.Drawing.Point(16, 130)
        Me.XQ277.Name = "XQ277"
        Me.XQ277.Size = New System.Drawing.Size(72, 16)
        Me.XQ277.TabIndex = 7
        Me.XQ277.Tag = "q"
        Me.XQ277.Text = "积分兑换"
        Me.XQ277.UseVisualStyleBackColor = True
        '
        'XQ276
        '
        Me.XQ276.AutoSize = True
        Me.XQ276.Location = New System.Drawing.Point(16, 108)
        Me.XQ276.Name = "XQ276"
        Me.XQ276.Size = New System.Drawing.Size(72, 16)
        Me.XQ276.TabIndex = 6
        Me.XQ276.Tag = "q"
        Me.XQ276.Text = "积分管理"
        Me.XQ276.UseVisualStyleBackColor = True
        '
        'XQ275
        '
        Me.XQ275.AutoSize = True
        Me.XQ275.Location = New System.Drawing.Point(16, 86)
        Me.XQ275.Name = "XQ275"
        Me.XQ275.Size = New System.Drawing.Size(72, 16)
        Me.XQ275.TabIndex = 5
        Me.XQ275.Tag = "q"
        Me.XQ275.Text = "消费记录"
        Me.XQ275.UseVisualStyleBackColor = True
        '
        'XQ274
        '
        Me.XQ274.AutoSize = True
        Me.XQ274.Location = New System.Drawing.Point(16, 64)
        Me.XQ274.Name = "XQ274"
        Me.XQ274.Size = New System.Drawing.Size(72, 16)
        Me.XQ274.TabIndex = 4
        Me.XQ274.Tag = "q"
        Me.XQ274.Text = "消费结算"
        Me.XQ274.UseVisualStyleBackColor = True
        '
        'XQ273
        '
        Me.XQ273.AutoSize = True
        Me.XQ273.Location = New System.Drawing.Point(16, 42)
        Me.XQ273.Name = "XQ273"
        Me.XQ273.Size = New System.Drawing.Size(72, 16)
        Me.XQ273.TabIndex = 3
        Me.XQ273.Tag = "q"
        Me.XQ273.Text = "充值记录"
        Me.XQ273.UseVisualStyleBackColor = True
        '
        'XQ272
        '
        Me.XQ272.AutoSize = True
        Me.XQ272.Location = New System.Drawing.Point(16, 20)
        Me.XQ272.Name = "XQ272"
        Me.XQ272.Size = New System.Drawing.Size(72, 16)
        Me.XQ272.TabIndex = 2
        Me.XQ272.Tag = "q"
        Me.XQ272.Text = "会员充值"
        Me.XQ272.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.XQ188)
        Me.GroupBox31.Controls.Add(Me.XQ187)
        Me.GroupBox31.Controls.Add(Me.XQ186)
        Me.GroupBox31.Controls.Add(Me.XQ185)
        Me.GroupBox31.Controls.Add(Me.XQ184)
        Me.GroupBox31.Controls.Add(Me.XQ183)
        Me.GroupBox31.Location = New System.Drawing.Point(553, 14)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox31.TabIndex = 24
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "退款单"
        '
        'XQ188
        '
        Me.XQ188.AutoSize = True
        Me.XQ188.Location = New System.Drawing.Point(16, 130)
        Me.XQ188.Name = "XQ188"
        Me.XQ188.Size = New System.Drawing.Size(48, 16)
        Me.XQ188.TabIndex = 7
        Me.XQ188.Tag = "q"
        Me.XQ188.Text = "删除"
        Me.XQ188.UseVisualStyleBackColor = True
        '
        'XQ187
        '
        Me.XQ187.AutoSize = True
        Me.XQ187.Location = New System.Drawing.Point(16, 108)
        Me.XQ187.Name = "XQ187"
        Me.XQ187.Size = New System.Drawing.Size(48, 16)
        Me.XQ187.TabIndex = 6
        Me.XQ187.Tag = "q"
        Me.XQ187.Text = "报表"
        Me.XQ187.UseVisualStyleBackColor = True
        '
        'XQ186
        '
        Me.XQ186.AutoSize = True
        Me.XQ186.Location = New System.Drawing.Point(16, 86)
        Me.XQ186.Name = "XQ186"
        Me.XQ186.Size = New System.Drawing.Size(48, 16)
        Me.XQ186.TabIndex = 5
        Me.XQ186.Tag = "q"
        Me.XQ186.Text = "审核"
        Me.XQ186.UseVisualStyleBackColor = True
        '
        'XQ185
        '
        Me.XQ185.AutoSize = True
        Me.XQ185.Location = New System.Drawing.Point(16, 64)
        Me.XQ185.Name = "XQ185"
        Me.XQ185.Size = New System.Drawing.Size(48, 16)
        Me.XQ185.TabIndex = 4
        Me.XQ185.Tag = "q"
        Me.XQ185.Text = "查询"
        Me.XQ185.UseVisualStyleBackColor = True
        '
        'XQ184
        '
        Me.XQ184.AutoSize = True
        Me.XQ184.Location = New System.Drawing.Point(16, 42)
        Me.XQ184.Name = "XQ184"
        Me.XQ184.Size = New System.Drawing.Size(48, 16)
        Me.XQ184.TabIndex = 3
        Me.XQ184.Tag = "q"
        Me.XQ184.Text = "修改"
        Me.XQ184.UseVisualStyleBackColor = True
        '
        'XQ183
        '
        Me.XQ183.AutoSize = True
        Me.XQ183.Location = New System.Drawing.Point(16, 20)
        Me.XQ183.Name = "XQ183"
        Me.XQ183.Size = New System.Drawing.Size(48, 16)
        Me.XQ183.TabIndex = 2
        Me.XQ183.Tag = "q"
        Me.XQ183.Text = "新建"
        Me.XQ183.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.XQ132)
        Me.GroupBox22.Controls.Add(Me.XQ131)
        Me.GroupBox22.Controls.Add(Me.XQ130)
        Me.GroupBox22.Controls.Add(Me.XQ129)
        Me.GroupBox22.Controls.Add(Me.XQ128)
        Me.GroupBox22.Controls.Add(Me.XQ127)
        Me.GroupBox22.Location = New System.Drawing.Point(329, 180)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox22.TabIndex = 23
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "未付余款"
        '
        'XQ132
        '
        Me.XQ132.AutoSize = True
        Me.XQ132.Location = New System.Drawing.Point(16, 130)
        Me.XQ132.Name = "XQ132"
        Me.XQ132.Size = New System.Drawing.Size(48, 16)
        Me.XQ132.TabIndex = 7
        Me.XQ132.Tag = "q"
        Me.XQ132.Text = "删除"
        Me.XQ132.UseVisualStyleBackColor = True
        Me.XQ132.Visible = False
        '
        'XQ131
        '
        Me.XQ131.AutoSize = True
        Me.XQ131.Location = New System.Drawing.Point(16, 108)
        Me.XQ131.Name = "XQ131"
        Me.XQ131.Size = New System.Drawing.Size(48, 16)
        Me.XQ131.TabIndex = 6
        Me.XQ131.Tag = "q"
        Me.XQ131.Text = "报表"
        Me.XQ131.UseVisualStyleBackColor = True
        '
        'XQ130
        '
        Me.XQ130.AutoSize = True
        Me.XQ130.Location = New System.Drawing.Point(16, 86)
        Me.XQ130.Name = "XQ130"
        Me.XQ130.Size = New System.Drawing.Size(48, 16)
        Me.XQ130.TabIndex = 5
        Me.XQ130.Tag = "q"
        Me.XQ130.Text = "审核"
        Me.XQ130.UseVisualStyleBackColor = True
        Me.XQ130.Visible = False
        '
        'XQ129
        '
        Me.XQ129.AutoSize = True
        Me.XQ129.Location = New System.Drawing.Point(16, 64)
        Me.XQ129.Name = "XQ129"
        Me.XQ129.Size = New System.Drawing.Size(48, 16)
        Me.XQ129.TabIndex = 4
        Me.XQ129.Tag = "q"
        Me.XQ129.Text = "查询"
        Me.XQ129.UseVisualStyleBackColor = True
        '
        'XQ128
        '
        Me.XQ128.AutoSize = True
        Me.XQ128.Location = New System.Drawing.Point(16, 42)
        Me.XQ128.Name = "XQ128"
        Me.XQ128.Size = New System.Drawing.Size(48, 16)
        Me.XQ128.TabIndex = 3
        Me.XQ128.Tag = "q"
        Me.XQ128.Text = "修改"
        Me.XQ128.UseVisualStyleBackColor = True
        Me.XQ128.Visible = False
        '
        'XQ127
        '
        Me.XQ127.AutoSize = True
        Me.XQ127.Location = New System.Drawing.Point(16, 20)
        Me.XQ127.Name = "XQ127"
        Me.XQ127.Size = New System.Drawing.Size(48, 16)
        Me.XQ127.TabIndex = 2
        Me.XQ127.Tag = "q"
        Me.XQ127.Text = "新建"
        Me.XQ127.UseVisualStyleBackColor = True
        Me.XQ127.Visible = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.XQ126)
        Me.GroupBox21.Controls.Add(Me.XQ125)
        Me.GroupBox21.Controls.Add(Me.XQ124)
        Me.GroupBox21.Controls.Add(Me.XQ123)
        Me.GroupBox21.Controls.Add(Me.XQ122)
        Me.GroupBox21.Controls.Add(Me.XQ121)
        Me.GroupBox21.Location = New System.Drawing.Point(220, 180)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox21.TabIndex = 22
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "现金银行"
        '
        'XQ126
        '
        Me.XQ126.AutoSize = True
        Me.XQ126.Location = New System.Drawing.Point(16, 130)
        Me.XQ126.Name = "XQ126"
        Me.XQ126.Size = New System.Drawing.Size(48, 16)
        Me.XQ126.TabIndex = 7
        Me.XQ126.Tag = "q"
        Me.XQ126.Text = "删除"
        Me.XQ126.UseVisualStyleBackColor = True
        Me.XQ126.Visible = False
        '
        'XQ125
        '
        Me.XQ125.AutoSize = True
        Me.XQ125.Location = New System.Drawing.Point(16, 108)
        Me.XQ125.Name = "XQ125"
        Me.XQ125.Size = New System.Drawing.Size(48, 16)
        Me.XQ125.TabIndex = 6
        Me.XQ125.Tag = "q"
        Me.XQ125.Text = "报表"
        Me.XQ125.UseVisualStyleBackColor = True
        '
        'XQ124
        '
        Me.XQ124.AutoSize = True
        Me.XQ124.Location = New System.Drawing.Point(16, 86)
        Me.XQ124.Name = "XQ124"
        Me.XQ124.Size = New System.Drawing.Size(48, 16)
        Me.XQ124.TabIndex = 5
        Me.XQ124.Tag = "q"
        Me.XQ124.Text = "审核"
        Me.XQ124.UseVisualStyleBackColor = True
        Me.XQ124.Visible = False
        '
        'XQ123
        '
        Me.XQ123.AutoSize = True
        Me.XQ123.Location = New System.Drawing.Point(16, 64)
        Me.XQ123.Name = "XQ123"
        Me.XQ123.Size = New System.Drawing.Size(48, 16)
        Me.XQ123.TabIndex = 4
        Me.XQ123.Tag = "q"
        Me.XQ123.Text = "查询"
        Me.XQ123.UseVisualStyleBackColor = True
        '
        'XQ122
        '
        Me.XQ122.AutoSize = True
        Me.XQ122.Location = New System.Drawing.Point(16, 42)
        Me.XQ122.Name = "XQ122"
        Me.XQ122.Size = New System.Drawing.Size(48, 16)
        Me.XQ122.TabIndex = 3
        Me.XQ122.Tag = "q"
        Me.XQ122.Text = "修改"
        Me.XQ122.UseVisualStyleBackColor = True
        Me.XQ122.Visible = False
        '
        'XQ121
        '
        Me.XQ121.AutoSize = True
        Me.XQ121.Location = New System.Drawing.Point(16, 20)
        Me.XQ121.Name = "XQ121"
        Me.XQ121.Size = New System.Drawing.Size(48, 16)
        Me.XQ121.TabIndex = 2
        Me.XQ121.Tag = "q"
        Me.XQ121.Text = "新建"
        Me.XQ121.UseVisualStyleBackColor = True
        Me.XQ121.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.XQ120)
        Me.GroupBox20.Controls.Add(Me.XQ119)
        Me.GroupBox20.Controls.Add(Me.XQ118)
        Me.GroupBox20.Controls.Add(Me.XQ117)
        Me.GroupBox20.Controls.Add(Me.XQ116)
        Me.GroupBox20.Controls.Add(Me.XQ115)
        Me.GroupBox20.Location = New System.Drawing.Point(112, 180)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox20.TabIndex = 21
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "直接入账"
        '
        'XQ120
        '
        Me.XQ120.AutoSize = True
        Me.XQ120.Location = New System.Drawing.Point(16, 130)
        Me.XQ120.Name = "XQ120"
        Me.XQ120.Size = New System.Drawing.Size(48, 16)
        Me.XQ120.TabIndex = 7
        Me.XQ120.Tag = "q"
        Me.XQ120.Text = "删除"
        Me.XQ120.UseVisualStyleBackColor = True
        '
        'XQ119
        '
        Me.XQ119.AutoSize = True
        Me.XQ119.Location = New System.Drawing.Point(16, 108)
        Me.XQ119.Name = "XQ119"
        Me.XQ119.Size = New System.Drawing.Size(48, 16)
        Me.XQ119.TabIndex = 6
        Me.XQ119.Tag = "q"
        Me.XQ119.Text = "报表"
        Me.XQ119.UseVisualStyleBackColor = True
        '
        'XQ118
        '
        Me.XQ118.AutoSize = True
        Me.XQ118.Location = New System.Drawing.Point(16, 86)
        Me.XQ118.Name = "XQ118"
        Me.XQ118.Size = New System.Drawing.Size(48, 16)
        Me.XQ118.TabIndex = 5
        Me.XQ118.Tag = "q"
        Me.XQ118.Text = "审核"
        Me.XQ118.UseVisualStyleBackColor = True
        '
        'XQ117
        '
        Me.XQ117.AutoSize = True
        Me.XQ117.Location = New System.Drawing.Point(16, 64)
        Me.XQ117.Name = "XQ117"
        Me.XQ117.Size = New System.Drawing.Size(48, 16)
        Me.XQ117.TabIndex = 4
        Me.XQ117.Tag = "q"
        Me.XQ117.Text = "查询"
        Me.XQ117.UseVisualStyleBackColor = True
        '
        'XQ116
        '
        Me.XQ116.AutoSize = True
        Me.XQ116.Location = New System.Drawing.Point(16, 42)
        Me.XQ116.Name = "XQ116"
        Me.XQ116.Size = New System.Drawing.Size(48, 16)
        Me.XQ116.TabIndex = 3
        Me.XQ116.Tag = "q"
        Me.XQ116.Text = "修改"
        Me.XQ116.UseVisualStyleBackColor = True
        '
        'XQ115
        '
        Me.XQ115.AutoSize = True
        Me.XQ115.Location = New System.Drawing.Point(16, 20)
        Me.XQ115.Name = "XQ115"
        Me.XQ115.Size = New System.Drawing.Size(48, 16)
        Me.XQ115.TabIndex = 2
        Me.XQ115.Tag = "q"
        Me.XQ115.Text = "新建"
        Me.XQ115.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.XQ114)
        Me.GroupBox19.Controls.Add(Me.XQ113)
        Me.GroupBox19.Controls.Add(Me.XQ112)
        Me.GroupBox19.Controls.Add(Me.XQ111)
        Me.GroupBox19.Controls.Add(Me.XQ110)
        Me.GroupBox19.Controls.Add(Me.XQ109)
        Me.GroupBox19.Location = New System.Drawing.Point(7, 180)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox19.TabIndex = 20
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "户间转账"
        '
        'XQ114
        '
        Me.XQ114.AutoSize = True
        Me.XQ114.Location = New System.Drawing.Point(16, 130)
        Me.XQ114.Name = "XQ114"
        Me.XQ114.Size = New System.Drawing.Size(48, 16)
        Me.XQ114.TabIndex = 7
        Me.XQ114.Tag = "q"
        Me.XQ114.Text = "删除"
        Me.XQ114.UseVisualStyleBackColor = True
        '
        'XQ113
        '
        Me.XQ113.AutoSize = True
        Me.XQ113.Location = New System.Drawing.Point(16, 108)
        Me.XQ113.Name = "XQ113"
        Me.XQ113.Size = New System.Drawing.Size(48, 16)
        Me.XQ113.TabIndex = 6
        Me.XQ113.Tag = "q"
        Me.XQ113.Text = "报表"
        Me.XQ113.UseVisualStyleBackColor = True
        '
        'XQ112
        '
        Me.XQ112.AutoSize = True
        Me.XQ112.Location = New System.Drawing.Point(16, 86)
        Me.XQ112.Name = "XQ112"
        Me.XQ112.Size = New System.Drawing.Size(48, 16)
        Me.XQ112.TabIndex = 5
        Me.XQ112.Tag = "q"
        Me.XQ112.Text = "审核"
        Me.XQ112.UseVisualStyleBackColor = True
        '
        'XQ111
        '
        Me.XQ111.AutoSize = True
        Me.XQ111.Location = New System.Drawing.Point(16, 64)
        Me.XQ111.Name = "XQ111"
        Me.XQ111.Size = New System.Drawing.Size(48, 16)
        Me.XQ111.TabIndex = 4
        Me.XQ111.Tag = "q"
        Me.XQ111.Text = "查询"
        Me.XQ111.UseVisualStyleBackColor = True
        '
        'XQ110
        '
        Me.XQ110.AutoSize = True
        Me.XQ110.Location = New System.Drawing.Point(16, 42)
        Me.XQ110.Name = "XQ110"
        Me.XQ110.Size = New System.Drawing.Size(48, 16)
        Me.XQ110.TabIndex = 3
        Me.XQ110.Tag = "q"
        Me.XQ110.Text = "修改"
        Me.XQ110.UseVisualStyleBackColor = True
        '
        'XQ109
        '
        Me.XQ109.AutoSize = True
        Me.XQ109.Location = New System.Drawing.Point(16, 20)
        Me.XQ109.Name = "XQ109"
        Me.XQ109.Size = New System.Drawing.Size(48, 16)
        Me.XQ109.TabIndex = 2
        Me.XQ109.Tag = "q"
        Me.XQ109.Text = "新建"
        Me.XQ109.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.XQ108)
        Me.GroupBox18.Controls.Add(Me.XQ107)
        Me.GroupBox18.Controls.Add(Me.XQ106)
        Me.GroupBox18.Controls.Add(Me.XQ105)
        Me.GroupBox18.Controls.Add(Me.XQ104)
        Me.GroupBox18.Controls.Add(Me.XQ103)
        Me.GroupBox18.Location = New System.Drawing.Point(438, 14)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox18.TabIndex = 19
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "付款单"
        '
        'XQ108
        '
        Me.XQ108.AutoSize = True
        Me.XQ108.Location = New System.Drawing.Point(16, 130)
        Me.XQ108.Name = "XQ108"
        Me.XQ108.Size = New System.Drawing.Size(48, 16)
        Me.XQ108.TabIndex = 7
        Me.XQ108.Tag = "q"
        Me.XQ108.Text = "删除"
        Me.XQ108.UseVisualStyleBackColor = True
        '
        'XQ107
        '
        Me.XQ107.AutoSize = True
        Me.XQ107.Location = New System.Drawing.Point(16, 108)
        Me.XQ107.Name = "XQ107"
        Me.XQ107.Size = New System.Drawing.Size(48, 16)
        Me.XQ107.TabIndex = 6
        Me.XQ107.Tag = "q"
        Me.XQ107.Text = "报表"
        Me.XQ107.UseVisualStyleBackColor = True
        '
        'XQ106
        '
        Me.XQ106.AutoSize = True
        Me.XQ106.Location = New System.Drawing.Point(16, 86)
        Me.XQ106.Name = "XQ106"
        Me.XQ106.Size = New System.Drawing.Size(48, 16)
        Me.XQ106.TabIndex = 5
        Me.XQ106.Tag = "q"
        Me.XQ106.Text = "审核"
        Me.XQ106.UseVisualStyleBackColor = True
        '
        'XQ105
        '
        Me.XQ105.AutoSize = True
        Me.XQ105.Location = New System.Drawing.Point(16, 64)
        Me.XQ105.Name = "XQ105"
        Me.XQ105.Size = New System.Drawing.Size(48, 16)
        Me.XQ105.TabIndex = 4
        Me.XQ105.Tag = "q"
        Me.XQ105.Text = "查询"
        Me.XQ105.UseVisualStyleBackColor = True
        '
        'XQ104
        '
        Me.XQ104.AutoSize = True
        Me.XQ104.Location = New System.Drawing.Point(16, 42)
        Me.XQ104.Name = "XQ104"
        Me.XQ104.Size = New System.Drawing.Size(48, 16)
        Me.XQ104.TabIndex = 3
        Me.XQ104.Tag = "q"
        Me.XQ104.Text = "修改"
        Me.XQ104.UseVisualStyleBackColor = True
        '
        'XQ103
        '
        Me.XQ103.AutoSize = True
        Me.XQ103.Location = New System.Drawing.Point(16, 20)
        Me.XQ103.Name = "XQ103"
        Me.XQ103.Size = New System.Drawing.Size(48, 16)
        Me.XQ103.TabIndex = 2
        Me.XQ103.Tag = "q"
        Me.XQ103.Text = "新建"
        Me.XQ103.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.XQ102)
        Me.GroupBox17.Controls.Add(Me.XQ101)
        Me.GroupBox17.Controls.Add(Me.XQ100)
        Me.GroupBox17.Controls.Add(Me.XQ99)
        Me.GroupBox17.Controls.Add(Me.XQ98)
        Me.GroupBox17.Controls.Add(Me.XQ97)
        Me.GroupBox17.Location = New System.Drawing.Point(329, 14)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox17.TabIndex = 18
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "应付单"
        '
        'XQ102
        '
        Me.XQ102.AutoSize = True
        Me.XQ102.Location = New System.Drawing.Point(16, 130)
        Me.XQ102.Name = "XQ102"
        Me.XQ102.Size = New System.Drawing.Size(48, 16)
        Me.XQ102.TabIndex = 7
        Me.XQ102.Tag = "q"
        Me.XQ102.Text = "删除"
        Me.XQ102.UseVisualStyleBackColor = True
        '
        'XQ101
        '
        Me.XQ101.AutoSize = True
        Me.XQ101.Location = New System.Drawing.Point(16, 108)
        Me.XQ101.Name = "XQ101"
        Me.XQ101.Size = New System.Drawing.Size(48, 16)
        Me.XQ101.TabIndex = 6
        Me.XQ101.Tag = "q"
        Me.XQ101.Text = "报表"
        Me.XQ101.UseVisualStyleBackColor = True
        '
        'XQ100
        '
        Me.XQ100.AutoSize = True
        Me.XQ100.Location = New System.Drawing.Point(16, 86)
        Me.XQ100.Name = "XQ100"
        Me.XQ100.Size = New System.Drawing.Size(48, 16)
        Me.XQ100.TabIndex = 5
        Me.XQ100.Tag = "q"
        Me.XQ100.Text = "审核"
        Me.XQ100.UseVisualStyleBackColor = True
        '
        'XQ99
        '
        Me.XQ99.AutoSize = True
        Me.XQ99.Location = New System.Drawing.Point(16, 64)
        Me.XQ99.Name = "XQ99"
        Me.XQ99.Size = New System.Drawing.Size(48, 16)
        Me.XQ99.TabIndex = 4
        Me.XQ99.Tag = "q"
        Me.XQ99.Text = "查询"
        Me.XQ99.UseVisualStyleBackColor = True
        '
        'XQ98
        '
        Me.XQ98.AutoSize = True
        Me.XQ98.Location = New System.Drawing.Point(16, 42)
        Me.XQ98.Name = "XQ98"
        Me.XQ98.Size = New System.Drawing.Size(48, 16)
        Me.XQ98.TabIndex = 3
        Me.XQ98.Tag = "q"
        Me.XQ98.Text = "修改"
        Me.XQ98.UseVisualStyleBackColor = True
        '
        'XQ97
        '
        Me.XQ97.AutoSize = True
        Me.XQ97.Location = New System.Drawing.Point(16, 20)
        Me.XQ97.Name = "XQ97"
        Me.XQ97.Size = New System.Drawing.Size(48, 16)
        Me.XQ97.TabIndex = 2
        Me.XQ97.Tag = "q"
        Me.XQ97.Text = "新建"
        Me.XQ97.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.XQ96)
        Me.GroupBox16.Controls.Add(Me.XQ95)
        Me.GroupBox16.Controls.Add(Me.XQ94)
        Me.GroupBox16.Controls.Add(Me.XQ93)
        Me.GroupBox16.Controls.Add(Me.XQ92)
        Me.GroupBox16.Controls.Add(Me.XQ91)
        Me.GroupBox16.Location = New System.Drawing.Point(220, 14)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox16.TabIndex = 17
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "预付单"
        '
        'XQ96
        '
        Me.XQ96.AutoSize = True
        Me.XQ96.Location = New System.Drawing.Point(16, 130)
        Me.XQ96.Name = "XQ96"
        Me.XQ96.Size = New System.Drawing.Size(48, 16)
        Me.XQ96.TabIndex = 7
        Me.XQ96.Tag = "q"
        Me.XQ96.Text = "删除"
        Me.XQ96.UseVisualStyleBackColor = True
        '
        'XQ95
        '
        Me.XQ95.AutoSize = True
        Me.XQ95.Location = New System.Drawing.Point(16, 108)
        Me.XQ95.Name = "XQ95"
        Me.XQ95.Size = New System.Drawing.Size(48, 16)
        Me.XQ95.TabIndex = 6
        Me.XQ95.Tag = "q"
        Me.XQ95.Text = "报表"
        Me.XQ95.UseVisualStyleBackColor = True
        '
        'XQ94
        '
        Me.XQ94.AutoSize = True
        Me.XQ94.Location = New System.Drawing.Point(16, 86)
        Me.XQ94.Name = "XQ94"
        Me.XQ94.Size = New System.Drawing.Size(48, 16)
        Me.XQ94.TabIndex = 5
        Me.XQ94.Tag = "q"
        Me.XQ94.Text = "审核"
        Me.XQ94.UseVisualStyleBackColor = True
        '
        'XQ93
        '
        Me.XQ93.AutoSize = True
        Me.XQ93.Location = New System.Drawing.Point(16, 64)
        Me.XQ93.Name = "XQ93"
        Me.XQ93.Size = New System.Drawing.Size(48, 16)
        Me.XQ93.TabIndex = 4
        Me.XQ93.Tag = "q"
        Me.XQ93.Text = "查询"
        Me.XQ93.UseVisualStyleBackColor = True
        '
        'XQ92
        '
        Me.XQ92.AutoSize = True
        Me.XQ92.Location = New System.Drawing.Point(16, 42)
        Me.XQ92.Name = "XQ92"
        Me.XQ92.Size = New System.Drawing.Size(48, 16)
        Me.XQ92.TabIndex = 3
        Me.XQ92.Tag = "q"
        Me.XQ92.Text = "修改"
        Me.XQ92.UseVisualStyleBackColor = True
        '
        'XQ91
        '
        Me.XQ91.AutoSize = True
        Me.XQ91.Location = New System.Drawing.Point(16, 20)
        Me.XQ91.Name = "XQ91"
        Me.XQ91.Size = New System.Drawing.Size(48, 16)
        Me.XQ91.TabIndex = 2
        Me.XQ91.Tag = "q"
        Me.XQ91.Text = "新建"
        Me.XQ91.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.XQ90)
        Me.GroupBox15.Controls.Add(Me.XQ89)
        Me.GroupBox15.Controls.Add(Me.XQ88)
        Me.GroupBox15.Controls.Add(Me.XQ87)
        Me.GroupBox15.Controls.Add(Me.XQ86)
        Me.GroupBox15.Controls.Add(Me.XQ85)
        Me.GroupBox15.Location = New System.Drawing.Point(112, 14)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox15.TabIndex = 16
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "收入单"
        '
        'XQ90
        '
        Me.XQ90.AutoSize = True
        Me.XQ90.Location = New System.Drawing.Point(16, 130)
        Me.XQ90.Name = "XQ90"
        Me.XQ90.Size = New System.Drawing.Size(48, 16)
        Me.XQ90.TabIndex = 7
        Me.XQ90.Tag = "q"
        Me.XQ90.Text = "删除"
        Me.XQ90.UseVisualStyleBackColor = True
        '
        'XQ89
        '
        Me.XQ89.AutoSize = True
        Me.XQ89.Location = New System.Drawing.Point(16, 108)
        Me.XQ89.Name = "XQ89"
        Me.XQ89.Size = New System.Drawing.Size(48, 16)
        Me.XQ89.TabIndex = 6
        Me.XQ89.Tag = "q"
        Me.XQ89.Text = "报表"
        Me.XQ89.UseVisualStyleBackColor = True
        '
        'XQ88
        '
        Me.XQ88.AutoSize = True
        Me.XQ88.Location = New System.Drawing.Point(16, 86)
        Me.XQ88.Name = "XQ88"
        Me.XQ88.Size = New System.Drawing.Size(48, 16)
        Me.XQ88.TabIndex = 5
        Me.XQ88.Tag = "q"
        Me.XQ88.Text = "审核"
        Me.XQ88.UseVisualStyleBackColor = True
        '
        'XQ87
        '
        Me.XQ87.AutoSize = True
        Me.XQ87.Location = New System.Drawing.Point(16, 64)
        Me.XQ87.Name = "XQ87"
        Me.XQ87.Size = New System.Drawing.Size(48, 16)
        Me.XQ87.TabIndex = 4
        Me.XQ87.Tag = "q"
        Me.XQ87.Text = "查询"
        Me.XQ87.UseVisualStyleBackColor = True
        '
        'XQ86
        '
        Me.XQ86.AutoSize = True
        Me.XQ86.Location = New System.Drawing.Point(16, 42)
        Me.XQ86.Name = "XQ86"
        Me.XQ86.Size = New System.Drawing.Size(48, 16)
        Me.XQ86.TabIndex = 3
        Me.XQ86.Tag = "q"
        Me.XQ86.Text = "修改"
        Me.XQ86.UseVisualStyleBackColor = True
        '
        'XQ85
        '
        Me.XQ85.AutoSize = True
        Me.XQ85.Location = New System.Drawing.Point(16, 20)
        Me.XQ85.Name = "XQ85"
        Me.XQ85.Size = New System.Drawing.Size(48, 16)
        Me.XQ85.TabIndex = 2
        Me.XQ85.Tag = "q"
        Me.XQ85.Text = "新建"
        Me.XQ85.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.XQ84)
        Me.GroupBox14.Controls.Add(Me.XQ83)
        Me.GroupBox14.Controls.Add(Me.XQ82)
        Me.GroupBox14.Controls.Add(Me.XQ81)
        Me.GroupBox14.Controls.Add(Me.XQ80)
        Me.GroupBox14.Controls.Add(Me.XQ79)
        Me.GroupBox14.Location = New System.Drawing.Point(7, 14)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(72, 156)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "费用单"
        '
        'XQ84
        '
        Me.XQ84.AutoSize = True
        Me.XQ84.Location = New System.Drawing.Point(16, 130)
        Me.XQ84.Name = "XQ84"
        Me.XQ84.Size = New System.Drawing.Size(48, 16)
        Me.XQ84.TabIndex = 7
        Me.XQ84.Tag = "q"
        Me.XQ84.Text = "删除"
        Me.XQ84.UseVisualStyleBackColor = True
        '
        'XQ83
        '
        Me.XQ83.AutoSize = True
        Me.XQ83.Location = New System.Drawing.Point(16, 108)
        Me.XQ83.Name = "XQ83"
        Me.XQ83.Size = New System.Drawing.Size(48, 16)
        Me.XQ83.TabIndex = 6
        Me.XQ83.Tag = "q"
        Me.XQ83.Text = "报表"
        Me.XQ83.UseVisualStyleBackColor = True
        '
        'XQ82
        '
        Me.XQ82.AutoSize = True
        Me.XQ82.Location = New System.Drawing.Point(16, 86)
        Me.XQ82.Name = "XQ82"
        Me.XQ82.Size = New System.Drawing.Size(48, 16)
        Me.XQ82.TabIndex = 5
        Me.XQ82.Tag = "q"
        Me.XQ82.Text = "审核"
        Me.XQ82.UseVisualStyleBackColor = True
        '
        'XQ81
        '
        Me.XQ81.AutoSize = True
        Me.XQ81.Location = New System.Drawing.Point(16, 64)
        Me.XQ81.Name = "XQ81"
        Me.XQ81.Size = New System.Drawing.Size(48, 16)
        Me.XQ81.TabIndex = 4
        Me.XQ81.Tag = "q"
        Me.XQ81.Text = "查询"
        Me.XQ81.UseVisualStyleBackColor = True
        '
        'XQ80
        '
        Me.XQ80.AutoSize = True
        Me.XQ80.Location = New System.Drawing.Point(16, 42)
        Me.XQ80.Name = "XQ80"
        Me.XQ80.Size = New System.Drawing.Size(48, 16)
        Me.XQ80.TabIndex = 3
        Me.XQ80.Tag = "q"
        Me.XQ80.Text = "修改"
        Me.XQ80.UseVisualStyleBackColor = True
        '
        'XQ79
        '
        Me.XQ79.AutoSize = True
        Me.XQ79.Location = New System.Drawing.Point(16, 20)
        Me.XQ79.Name = "XQ79"
        Me.XQ79.Size = New System.Drawing.Size(48, 16)
        Me.XQ79.TabIndex = 2
        Me.XQ79.Tag = "q"
        Me.XQ79.Text = "新建"
        Me.XQ79.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox30)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(683, 352)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "报表汇总"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.XQ146)
        Me.GroupBox30.Controls.Add(Me.XQ142)
        Me.GroupBox30.Controls.Add(Me.XQ145)
        Me.GroupBox30.Controls.Add(Me.XQ144)
        Me.GroupBox30.Controls.Add(Me.XQ143)
        Me.GroupBox30.Controls.Add(Me.XQ141)
        Me.GroupBox30.Controls.Add(Me.XQ140)
        Me.GroupBox30.Controls.Add(Me.XQ139)
        Me.GroupBox30.Controls.Add(Me.XQ138)
        Me.GroupBox30.Controls.Add(Me.XQ137)
        Me.GroupBox30.Controls.Add(Me.XQ136)
        Me.GroupBox30.Controls.Add(Me.XQ135)
        Me.GroupBox30.Controls.Add(Me.XQ134)
        Me.GroupBox30.Controls.Add(Me.XQ133)
        Me.GroupBox30.Location = New System.Drawing.Point(7, 15)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(391, 135)
        Me.GroupBox30.TabIndex = 21
        Me.GroupBox30.TabStop = False
        '
        'XQ146
        '
        Me.XQ146.AutoSize = True
        Me.XQ146.Location = New System.Drawing.Point(242, 108)
        Me.XQ146.Name = "XQ146"
        Me.XQ146.Size = New System.Drawing.Size(72, 16)
        Me.XQ146.TabIndex = 16
        Me.XQ146.Tag = "q"
        Me.XQ146.Text = "年度汇总"
        Me.XQ146.UseVisualStyleBackColor = True
        '
        'XQ142
        '
        Me.XQ142.AutoSize = True
        Me.XQ142.Location = New System.Drawing.Point(128, 108)
        Me.XQ142.Name = "XQ142"
        Me.XQ142.Size = New System.Drawing.Size(72, 16)
        Me.XQ142.TabIndex = 15
        Me.XQ142.Tag = "q"
        Me.XQ142.Text = "退款汇总"
        Me.XQ142.UseVisualStyleBackColor = True
        '
        'XQ145
        '
        Me.XQ145.AutoSize = True
        Me.XQ145.Location = New System.Drawing.Point(242, 86)
        Me.XQ145.Name = "XQ145"
        Me.XQ145.Size = New System.Drawing.Size(72, 16)
        Me.XQ145.TabIndex = 14
        Me.XQ145.Tag = "q"
        Me.XQ145.Text = "月度汇总"
        Me.XQ145.UseVisualStyleBackColor = True
        '
        'XQ144
        '
        Me.XQ144.AutoSize = True
        Me.XQ144.Location = New System.Drawing.Point(241, 42)
        Me.XQ144.Name = "XQ144"
        Me.XQ144.Size = New System.Drawing.Size(72, 16)
        Me.XQ144.TabIndex = 13
        Me.XQ144.Tag = "q"
        Me.XQ144.Text = "收入汇总"
        Me.XQ144.UseVisualStyleBackColor = True
        '
        'XQ143
        '
        Me.XQ143.AutoSize = True
        Me.XQ143.Location = New System.Drawing.Point(242, 20)
        Me.XQ143.Name = "XQ143"
        Me.XQ143.Size = New System.Drawing.Size(72, 16)
        Me.XQ143.TabIndex = 12
        Me.XQ143.Tag = "q"
        Me.XQ143.Text = "费用汇总"
        Me.XQ143.UseVisualStyleBackColor = True
        '
        'XQ141
        '
        Me.XQ141.AutoSize = True
        Me.XQ141.Location = New System.Drawing.Point(128, 86)
        Me.XQ141.Name = "XQ141"
        Me.XQ141.Size = New System.Drawing.Size(72, 16)
        Me.XQ141.TabIndex = 11
        Me.XQ141.Tag = "q"
        Me.XQ141.Text = "付款汇总"
        Me.XQ141.UseVisualStyleBackColor = True
        '
        'XQ140
        '
        Me.XQ140.AutoSize = True
        Me.XQ140.Location = New System.Drawing.Point(241, 64)
        Me.XQ140.Name = "XQ140"
        Me.XQ140.Size = New System.Drawing.Size(72, 16)
        Me.XQ140.TabIndex = 10
        Me.XQ140.Tag = "q"
        Me.XQ140.Text = "当日汇总"
        Me.XQ140.UseVisualStyleBackColor = True
        '
        'XQ139
        '
        Me.XQ139.AutoSize = True
        Me.XQ139.Location = New System.Drawing.Point(129, 42)
        Me.XQ139.Name = "XQ139"
        Me.XQ139.Size = New System.Drawing.Size(72, 16)
        Me.XQ139.TabIndex = 9
        Me.XQ139.Tag = "q"
        Me.XQ139.Text = "应付汇总"
        Me.XQ139.UseVisualStyleBackColor = True
        '
        'XQ138
        '
        Me.XQ138.AutoSize = True
        Me.XQ138.Location = New System.Drawing.Point(129, 20)
        Me.XQ138.Name = "XQ138"
        Me.XQ138.Size = New System.Drawing.Size(72, 16)
        Me.XQ138.TabIndex = 8
        Me.XQ138.Tag = "q"
        Me.XQ138.Text = "货品汇总"
        Me.XQ138.UseVisualStyleBackColor = True
        '
        'XQ137
        '
        Me.XQ137.AutoSize = True
        Me.XQ137.Location = New System.Drawing.Point(15, 108)
        Me.XQ137.Name = "XQ137"
        Me.XQ137.Size = New System.Drawing.Size(72, 16)
        Me.XQ137.TabIndex = 7
        Me.XQ137.Tag = "q"
        Me.XQ137.Text = "退货汇总"
        Me.XQ137.UseVisualStyleBackColor = True
        '
        'XQ136
        '
        Me.XQ136.AutoSize = True
        Me.XQ136.Location = New System.Drawing.Point(15, 86)
        Me.XQ136.Name = "XQ136"
        Me.XQ136.Size = New System.Drawing.Size(72, 16)
        Me.XQ136.TabIndex = 6
        Me.XQ136.Tag = "q"
        Me.XQ136.Text = "出库汇总"
        Me.XQ136.UseVisualStyleBackColor = True
        '
        'XQ135
        '
        Me.XQ135.AutoSize = True
        Me.XQ135.Location = New System.Drawing.Point(16, 64)
        Me.XQ135.Name = "XQ135"
        Me.XQ135.Size = New System.Drawing.Size(72, 16)
        Me.XQ135.TabIndex = 4
        Me.XQ135.Tag = "q"
        Me.XQ135.Text = "入库汇总"
        Me.XQ135.UseVisualStyleBackColor = True
        '
        'XQ134
        '
        Me.XQ134.AutoSize = True
        Me.XQ134.Location = New System.Drawing.Point(16, 42)
        Me.XQ134.Name = "XQ134"
        Me.XQ134.Size = New System.Drawing.Size(72, 16)
        Me.XQ134.TabIndex = 3
        Me.XQ134.Tag = "q"
        Me.XQ134.Text = "到货汇总"
        Me.XQ134.UseVisualStyleBackColor = True
        '
        'XQ133
        '
        Me.XQ133.AutoSize = True
        Me.XQ133.Location = New System.Drawing.Point(16, 20)
        Me.XQ133.Name = "XQ133"
        Me.XQ133.Size = New System.Drawing.Size(72, 16)
        Me.XQ133.TabIndex = 2
        Me.XQ133.Tag = "q"
        Me.XQ133.Text = "采购汇总"
        Me.XQ133.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox29)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(683, 352)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "系统设置"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.XQ182)
        Me.GroupBox29.Controls.Add(Me.XQ181)
        Me.GroupBox29.Location = New System.Drawing.Point(7, 17)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(272, 135)
        Me.GroupBox29.TabIndex = 21
        Me.GroupBox29.TabStop = False
        '
        'XQ182
        '
        Me.XQ182.AutoSize = True
        Me.XQ182.Location = New System.Drawing.Point(16, 42)
        Me.XQ182.Name = "XQ182"
        Me.XQ182.Size = New System.Drawing.Size(72, 16)
        Me.XQ182.TabIndex = 3
        Me.XQ182.Tag = "q"
        Me.XQ182.Text = "权限设置"
        Me.XQ182.UseVisualStyleBackColor = True
        '
        'XQ181
        '
        Me.XQ181.AutoSize = True
        Me.XQ181.Location = New System.Drawing.Point(16, 20)
        Me.XQ181.Name = "XQ181"
        Me.XQ181.Size = New System.Drawing.Size(108, 16)
        Me.XQ181.TabIndex = 2
        Me.XQ181.Tag = "q"
        Me.XQ181.Text = "数据库备份还原"
        Me.XQ181.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox45)
        Me.TabPage9.Controls.Add(Me.GroupBox34)
        Me.TabPage9.Controls.Add(Me.GroupBox33)
        Me.TabPage9.Controls.Add(Me.GroupBox32)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(683, 352)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "系统管理"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.XQ194)
        Me.GroupBox45.Controls.Add(Me.XQ193)
        Me.GroupBox45.Controls.Add(Me.XQ191)
        Me.GroupBox45.Controls.Add(Me.XQ190)
        Me.GroupBox45.Location = New System.Drawing.Point(17, 15)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(103, 135)
        Me.GroupBox45.TabIndex = 24
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "系统项"
        '
        'XQ194
        '
        Me.XQ194.AutoSize = True
        Me.XQ194.Location = New System.Drawing.Point(16, 86)
        Me.XQ194.Name = "XQ194"
        Me.XQ194.Size = New System.Drawing.Size(72, 16)
        Me.XQ194.TabIndex = 14
        Me.XQ194.Tag = "q"
        Me.XQ194.Text = "短信设置"
        Me.XQ194.UseVisualStyleBackColor = True
        '
        'XQ193
        '
        Me.XQ193.AutoSize = True
        Me.XQ193.Location = New System.Drawing.Point(16, 64)
        Me.XQ193.Name = "XQ193"
        Me.XQ193.Size = New System.Drawing.Size(72, 16)
        Me.XQ193.TabIndex = 13
        Me.XQ193.Tag = "q"
        Me.XQ193.Text = "遗失换卡"
        Me.XQ193.UseVisualStyleBackColor = True
        '
        'XQ191
        '
        Me.XQ191.AutoSize = True
        Me.XQ191.Location = New System.Drawing.Point(16, 42)
        Me.XQ191.Name = "XQ191"
        Me.XQ191.Size = New System.Drawing.Size(84, 16)
        Me.XQ191.TabIndex = 11
        Me.XQ191.Tag = "q"
        Me.XQ191.Text = "积分转换率"
        Me.XQ191.UseVisualStyleBackColor = True
        '
        'XQ190
        '
        Me.XQ190.AutoSize = True
        Me.XQ190.Location = New System.Drawing.Point(16, 20)
        Me.XQ190.Name = "XQ190"
        Me.XQ190.Size = New System.Drawing.Size(72, 16)
        Me.XQ190.TabIndex = 10
        Me.XQ190.Tag = "q"
        Me.XQ190.Text = "产品设置"
        Me.XQ190.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.XQ206)
        Me.GroupBox34.Controls.Add(Me.XQ205)
        Me.GroupBox34.Controls.Add(Me.XQ204)
        Me.GroupBox34.Controls.Add(Me.XQ203)
        Me.GroupBox34.Location = New System.Drawing.Point(339, 15)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox34.TabIndex = 23
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "服务内容"
        '
        'XQ206
        '
        Me.XQ206.AutoSize = True
        Me.XQ206.Location = New System.Drawing.Point(16, 86)
        Me.XQ206.Name = "XQ206"
        Me.XQ206.Size = New System.Drawing.Size(48, 16)
        Me.XQ206.TabIndex = 7
        Me.XQ206.Tag = "q"
        Me.XQ206.Text = "删除"
        Me.XQ206.UseVisualStyleBackColor = True
        '
        'XQ205
        '
        Me.XQ205.AutoSize = True
        Me.XQ205.Location = New System.Drawing.Point(16, 64)
        Me.XQ205.Name = "XQ205"
        Me.XQ205.Size = New System.Drawing.Size(48, 16)
        Me.XQ205.TabIndex = 6
        Me.XQ205.Tag = "q"
        Me.XQ205.Text = "报表"
        Me.XQ205.UseVisualStyleBackColor = True
        '
        'XQ204
        '
        Me.XQ204.AutoSize = True
        Me.XQ204.Location = New System.Drawing.Point(16, 42)
        Me.XQ204.Name = "XQ204"
        Me.XQ204.Size = New System.Drawing.Size(48, 16)
        Me.XQ204.TabIndex = 3
        Me.XQ204.Tag = "q"
        Me.XQ204.Text = "修改"
        Me.XQ204.UseVisualStyleBackColor = True
        '
        'XQ203
        '
        Me.XQ203.AutoSize = True
        Me.XQ203.Location = New System.Drawing.Point(16, 20)
        Me.XQ203.Name = "XQ203"
        Me.XQ203.Size = New System.Drawing.Size(48, 16)
        Me.XQ203.TabIndex = 2
        Me.XQ203.Tag = "q"
        Me.XQ203.Text = "新建"
        Me.XQ203.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.XQ202)
        Me.GroupBox33.Controls.Add(Me.XQ201)
        Me.GroupBox33.Controls.Add(Me.XQ200)
        Me.GroupBox33.Controls.Add(Me.XQ199)
        Me.GroupBox33.Location = New System.Drawing.Point(242, 15)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox33.TabIndex = 22
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "会员类型"
        '
        'XQ202
        '
        Me.XQ202.AutoSize = True
        Me.XQ202.Location = New System.Drawing.Point(15, 86)
        Me.XQ202.Name = "XQ202"
        Me.XQ202.Size = New System.Drawing.Size(48, 16)
        Me.XQ202.TabIndex = 7
        Me.XQ202.Tag = "q"
        Me.XQ202.Text = "删除"
        Me.XQ202.UseVisualStyleBackColor = True
        '
        'XQ201
        '
        Me.XQ201.AutoSize = True
        Me.XQ201.Location = New System.Drawing.Point(15, 64)
        Me.XQ201.Name = "XQ201"
        Me.XQ201.Size = New System.Drawing.Size(48, 16)
        Me.XQ201.TabIndex = 6
        Me.XQ201.Tag = "q"
        Me.XQ201.Text = "报表"
        Me.XQ201.UseVisualStyleBackColor = True
        '
        'XQ200
        '
        Me.XQ200.AutoSize = True
        Me.XQ200.Location = New System.Drawing.Point(16, 42)
        Me.XQ200.Name = "XQ200"
        Me.XQ200.Size = New System.Drawing.Size(48, 16)
        Me.XQ200.TabIndex = 3
        Me.XQ200.Tag = "q"
        Me.XQ200.Text = "修改"
        Me.XQ200.UseVisualStyleBackColor = True
        '
        'XQ199
        '
        Me.XQ199.AutoSize = True
        Me.XQ199.Location = New System.Drawing.Point(16, 20)
        Me.XQ199.Name = "XQ199"
        Me.XQ199.Size = New System.Drawing.Size(48, 16)
        Me.XQ199.TabIndex = 2
        Me.XQ199.Tag = "q"
        Me.XQ199.Text = "新建"
        Me.XQ199.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.XQ198)
        Me.GroupBox32.Controls.Add(Me.XQ197)
        Me.GroupBox32.Controls.Add(Me.XQ196)
        Me.GroupBox32.Controls.Add(Me.XQ195)
        Me.GroupBox32.Location = New System.Drawing.Point(145, 15)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(72, 135)
        Me.GroupBox32.TabIndex = 21
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "兑换商品"
        '
        'XQ198
        '
        Me.XQ198.AutoSize = True
        Me.XQ198.Location = New System.Drawing.Point(16, 86)
        Me.XQ198.Name = "XQ198"
        Me.XQ198.Size = New System.Drawing.Size(48, 16)
        Me.XQ198.TabIndex = 7
        Me.XQ198.Tag = "q"
        Me.XQ198.Text = "删除"
        Me.XQ198.UseVisualStyleBackColor = True
        '
        'XQ197
        '
        Me.XQ197.AutoSize = True
        Me.XQ197.Location = New System.Drawing.Point(16, 64)
        Me.XQ197.Name = "XQ197"
        Me.XQ197.Size = New System.Drawing.Size(48, 16)
        Me.XQ197.TabIndex = 6
        Me.XQ197.Tag = "q"
        Me.XQ197.Text = "报表"
        Me.XQ197.UseVisualStyleBackColor = True
        '
        'XQ196
        '
        Me.XQ196.AutoSize = True
        Me.XQ196.Location = New System.Drawing.Point(16, 42)
        Me.XQ196.Name = "XQ196"
        Me.XQ196.Size = New System.Drawing.Size(48, 16)
        Me.XQ196.TabIndex = 3
        Me.XQ196.Tag = "q"
        Me.XQ196.Text = "修改"
        Me.XQ196.UseVisualStyleBackColor = True
        '
        'XQ195
        '
        Me.XQ195.AutoSize = True
        Me.XQ195.Location = New System.Drawing.Point(16, 20)
        Me.XQ195.Name = "XQ195"
        Me.XQ195.Size = New System.Drawing.Size(48, 16)
        Me.XQ195.TabIndex = 2
        Me.XQ195.Tag = "q"
        Me.XQ195.Text = "新建"
        Me.XQ195.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(374, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 12)
        Me.Label4.TabIndex = 17
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(262, 37)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(94, 21)
        Me.TextBox2.TabIndex = 16
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(526, 457)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "设置"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(78, 37)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(94, 21)
        Me.TextBox1.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(203, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "登陆密码"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "登陆名称"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(78, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(94, 20)
        Me.ComboBox1.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "员工姓名"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(611, 457)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "离开"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmPower
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 492)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPower"
        Me.Text = "权限设置"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
