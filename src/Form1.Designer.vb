<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.登录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.G3 = New System.Windows.Forms.TextBox()
        Me.G2 = New System.Windows.Forms.TextBox()
        Me.G1 = New System.Windows.Forms.TextBox()
        Me.G33 = New System.Windows.Forms.TextBox()
        Me.G22 = New System.Windows.Forms.TextBox()
        Me.G11 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.b2 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.j2 = New System.Windows.Forms.TextBox()
        Me.b3 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.b1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.j3 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.j1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.yx = New System.Windows.Forms.TextBox()
        Me.yxt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.工作时数 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.jx = New System.Windows.Forms.TextBox()
        Me.dx = New System.Windows.Forms.TextBox()
        Me.工作天数 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.sb = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.zs = New System.Windows.Forms.TextBox()
        Me.hs = New System.Windows.Forms.TextBox()
        Me.gjj = New System.Windows.Forms.TextBox()
        Me.gs = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.zts = New System.Windows.Forms.TextBox()
        Me.bjt = New System.Windows.Forms.TextBox()
        Me.sjt = New System.Windows.Forms.TextBox()
        Me.zt = New System.Windows.Forms.TextBox()
        Me.bj = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.sj = New System.Windows.Forms.TextBox()
        Me.kgt = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.kg = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.实发工资 = New System.Windows.Forms.TextBox()
        Me.应发工资 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.caidan = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.计算工资ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.清零ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.说明 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.caidan.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.登录ToolStripMenuItem, Me.关于ToolStripMenuItem, Me.退出ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1006, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '登录ToolStripMenuItem
        '
        Me.登录ToolStripMenuItem.Name = "登录ToolStripMenuItem"
        Me.登录ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.登录ToolStripMenuItem.Text = "登录"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.关于ToolStripMenuItem.Text = "关于"
        '
        '退出ToolStripMenuItem1
        '
        Me.退出ToolStripMenuItem1.Name = "退出ToolStripMenuItem1"
        Me.退出ToolStripMenuItem1.Size = New System.Drawing.Size(41, 20)
        Me.退出ToolStripMenuItem1.Text = "退出"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.G3)
        Me.GroupBox1.Controls.Add(Me.G2)
        Me.GroupBox1.Controls.Add(Me.G1)
        Me.GroupBox1.Controls.Add(Me.G33)
        Me.GroupBox1.Controls.Add(Me.G22)
        Me.GroupBox1.Controls.Add(Me.G11)
        Me.GroupBox1.Location = New System.Drawing.Point(341, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(323, 182)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "加班"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(282, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "元"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(160, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "时"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(282, 87)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "元"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(282, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "元"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(160, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "时"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(160, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "时"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "法定节假日加班"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(45, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "星期天加班"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(57, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "平时加班"
        '
        'G3
        '
        Me.G3.Enabled = False
        Me.G3.Location = New System.Drawing.Point(181, 137)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(100, 21)
        Me.G3.TabIndex = 0
        '
        'G2
        '
        Me.G2.Enabled = False
        Me.G2.Location = New System.Drawing.Point(181, 84)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(100, 21)
        Me.G2.TabIndex = 0
        '
        'G1
        '
        Me.G1.Enabled = False
        Me.G1.Location = New System.Drawing.Point(181, 31)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(100, 21)
        Me.G1.TabIndex = 0
        '
        'G33
        '
        Me.G33.Enabled = False
        Me.G33.Location = New System.Drawing.Point(116, 137)
        Me.G33.Name = "G33"
        Me.G33.Size = New System.Drawing.Size(38, 21)
        Me.G33.TabIndex = 0
        '
        'G22
        '
        Me.G22.Enabled = False
        Me.G22.Location = New System.Drawing.Point(116, 84)
        Me.G22.Name = "G22"
        Me.G22.Size = New System.Drawing.Size(38, 21)
        Me.G22.TabIndex = 0
        '
        'G11
        '
        Me.G11.Enabled = False
        Me.G11.Location = New System.Drawing.Point(116, 31)
        Me.G11.Name = "G11"
        Me.G11.Size = New System.Drawing.Size(38, 21)
        Me.G11.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.b2)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.j2)
        Me.GroupBox2.Controls.Add(Me.b3)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.b1)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.j3)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.j1)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 215)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(323, 182)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "减项/补助"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(160, 140)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 12)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "补助3"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(281, 140)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 12)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "元"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(12, 140)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 12)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "减项3"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(133, 140)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "元"
        '
        'b2
        '
        Me.b2.Enabled = False
        Me.b2.Location = New System.Drawing.Point(201, 84)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(79, 21)
        Me.b2.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(281, 34)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 12)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "元"
        '
        'j2
        '
        Me.j2.Enabled = False
        Me.j2.Location = New System.Drawing.Point(53, 84)
        Me.j2.Name = "j2"
        Me.j2.Size = New System.Drawing.Size(79, 21)
        Me.j2.TabIndex = 0
        '
        'b3
        '
        Me.b3.Enabled = False
        Me.b3.Location = New System.Drawing.Point(201, 137)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(79, 21)
        Me.b3.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(160, 87)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 12)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "补助2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(133, 34)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "元"
        '
        'b1
        '
        Me.b1.Enabled = False
        Me.b1.Location = New System.Drawing.Point(201, 31)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(79, 21)
        Me.b1.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(12, 87)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 12)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "减项2"
        '
        'Label39
        '
        Me.Label39.AccessibleDescription = ""
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(160, 34)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 12)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "补助1"
        '
        'j3
        '
        Me.j3.Enabled = False
        Me.j3.Location = New System.Drawing.Point(53, 137)
        Me.j3.Name = "j3"
        Me.j3.Size = New System.Drawing.Size(79, 21)
        Me.j3.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(281, 87)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(17, 12)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "元"
        '
        'j1
        '
        Me.j1.Enabled = False
        Me.j1.Location = New System.Drawing.Point(53, 31)
        Me.j1.Name = "j1"
        Me.j1.Size = New System.Drawing.Size(79, 21)
        Me.j1.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(133, 87)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 12)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "元"
        '
        'Label36
        '
        Me.Label36.AccessibleDescription = ""
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 12)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "减项1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.yx)
        Me.GroupBox3.Controls.Add(Me.yxt)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.工作时数)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.jx)
        Me.GroupBox3.Controls.Add(Me.dx)
        Me.GroupBox3.Controls.Add(Me.工作天数)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(323, 182)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "工作信息"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(299, 140)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 12)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "元"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(242, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 12)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "天"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(242, 111)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "夜宵"
        '
        'yx
        '
        Me.yx.Enabled = False
        Me.yx.Location = New System.Drawing.Point(263, 137)
        Me.yx.Name = "yx"
        Me.yx.Size = New System.Drawing.Size(35, 21)
        Me.yx.TabIndex = 7
        '
        'yxt
        '
        Me.yxt.Enabled = False
        Me.yxt.Location = New System.Drawing.Point(201, 137)
        Me.yxt.Name = "yxt"
        Me.yxt.Size = New System.Drawing.Size(35, 21)
        Me.yxt.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(166, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 12)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "元"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(166, 87)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "元"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(166, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "天"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(286, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 12)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "时"
        '
        '工作时数
        '
        Me.工作时数.Enabled = False
        Me.工作时数.Location = New System.Drawing.Point(254, 31)
        Me.工作时数.Name = "工作时数"
        Me.工作时数.Size = New System.Drawing.Size(26, 21)
        Me.工作时数.TabIndex = 5
        Me.工作时数.Text = "8"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(195, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "工作时数"
        '
        'jx
        '
        Me.jx.Enabled = False
        Me.jx.Location = New System.Drawing.Point(89, 137)
        Me.jx.Name = "jx"
        Me.jx.Size = New System.Drawing.Size(71, 21)
        Me.jx.TabIndex = 3
        Me.jx.Text = "200"
        '
        'dx
        '
        Me.dx.Enabled = False
        Me.dx.Location = New System.Drawing.Point(89, 84)
        Me.dx.Name = "dx"
        Me.dx.Size = New System.Drawing.Size(71, 21)
        Me.dx.TabIndex = 3
        Me.dx.Text = "1800"
        '
        '工作天数
        '
        Me.工作天数.Enabled = False
        Me.工作天数.Location = New System.Drawing.Point(89, 31)
        Me.工作天数.Name = "工作天数"
        Me.工作天数.Size = New System.Drawing.Size(71, 21)
        Me.工作天数.TabIndex = 3
        Me.工作天数.Text = "21.75"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(30, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "绩效津贴"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 12)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "正常工时工资"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(30, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "工作天数"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.sb)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.zs)
        Me.GroupBox4.Controls.Add(Me.hs)
        Me.GroupBox4.Controls.Add(Me.gjj)
        Me.GroupBox4.Controls.Add(Me.gs)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Location = New System.Drawing.Point(341, 215)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(323, 182)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "代扣/代缴"
        '
        'sb
        '
        Me.sb.Enabled = False
        Me.sb.Location = New System.Drawing.Point(75, 84)
        Me.sb.Name = "sb"
        Me.sb.Size = New System.Drawing.Size(61, 21)
        Me.sb.TabIndex = 0
        Me.sb.Text = "100"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(233, 140)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(17, 12)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "元"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(283, 87)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 12)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "元"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(283, 34)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 12)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "元"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(138, 34)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 12)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "元"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(138, 87)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(17, 12)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "元"
        '
        'zs
        '
        Me.zs.Enabled = False
        Me.zs.Location = New System.Drawing.Point(220, 84)
        Me.zs.Name = "zs"
        Me.zs.Size = New System.Drawing.Size(61, 21)
        Me.zs.TabIndex = 0
        '
        'hs
        '
        Me.hs.Enabled = False
        Me.hs.Location = New System.Drawing.Point(220, 31)
        Me.hs.Name = "hs"
        Me.hs.Size = New System.Drawing.Size(61, 21)
        Me.hs.TabIndex = 0
        '
        'gjj
        '
        Me.gjj.Enabled = False
        Me.gjj.Location = New System.Drawing.Point(75, 31)
        Me.gjj.Name = "gjj"
        Me.gjj.Size = New System.Drawing.Size(61, 21)
        Me.gjj.TabIndex = 0
        Me.gjj.Text = "180"
        '
        'gs
        '
        Me.gs.Enabled = False
        Me.gs.Location = New System.Drawing.Point(170, 137)
        Me.gs.Name = "gs"
        Me.gs.Size = New System.Drawing.Size(61, 21)
        Me.gs.TabIndex = 0
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(185, 87)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 12)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "住宿"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(99, 140)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(65, 12)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "个人所得税"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(185, 34)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 12)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "伙食"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(40, 87)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 12)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "社保"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(28, 34)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 12)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "公积金"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.zts)
        Me.GroupBox5.Controls.Add(Me.bjt)
        Me.GroupBox5.Controls.Add(Me.sjt)
        Me.GroupBox5.Controls.Add(Me.zt)
        Me.GroupBox5.Controls.Add(Me.bj)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.sj)
        Me.GroupBox5.Controls.Add(Me.kgt)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.kg)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Location = New System.Drawing.Point(671, 27)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(323, 182)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "请假信息"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(55, 140)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "旷工"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(136, 140)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "天"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(277, 140)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "元"
        '
        'zts
        '
        Me.zts.Enabled = False
        Me.zts.Location = New System.Drawing.Point(90, 102)
        Me.zts.Name = "zts"
        Me.zts.Size = New System.Drawing.Size(41, 21)
        Me.zts.TabIndex = 0
        '
        'bjt
        '
        Me.bjt.Enabled = False
        Me.bjt.Location = New System.Drawing.Point(90, 67)
        Me.bjt.Name = "bjt"
        Me.bjt.Size = New System.Drawing.Size(41, 21)
        Me.bjt.TabIndex = 0
        '
        'sjt
        '
        Me.sjt.Enabled = False
        Me.sjt.Location = New System.Drawing.Point(90, 31)
        Me.sjt.Name = "sjt"
        Me.sjt.Size = New System.Drawing.Size(41, 21)
        Me.sjt.TabIndex = 0
        '
        'zt
        '
        Me.zt.Enabled = False
        Me.zt.Location = New System.Drawing.Point(176, 102)
        Me.zt.Name = "zt"
        Me.zt.Size = New System.Drawing.Size(100, 21)
        Me.zt.TabIndex = 0
        '
        'bj
        '
        Me.bj.Enabled = False
        Me.bj.Location = New System.Drawing.Point(176, 67)
        Me.bj.Name = "bj"
        Me.bj.Size = New System.Drawing.Size(100, 21)
        Me.bj.TabIndex = 0
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(25, 105)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(59, 12)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "迟到/早退"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(136, 105)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 12)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "分"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(55, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 12)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "病假"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(136, 70)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "天"
        '
        'sj
        '
        Me.sj.Enabled = False
        Me.sj.Location = New System.Drawing.Point(176, 31)
        Me.sj.Name = "sj"
        Me.sj.Size = New System.Drawing.Size(100, 21)
        Me.sj.TabIndex = 0
        '
        'kgt
        '
        Me.kgt.Enabled = False
        Me.kgt.Location = New System.Drawing.Point(90, 137)
        Me.kgt.Name = "kgt"
        Me.kgt.Size = New System.Drawing.Size(41, 21)
        Me.kgt.TabIndex = 0
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(277, 105)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "元"
        '
        'Label30
        '
        Me.Label30.AccessibleDescription = ""
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(55, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 12)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "事假"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(277, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "元"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(136, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 12)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "天"
        '
        'kg
        '
        Me.kg.Enabled = False
        Me.kg.Location = New System.Drawing.Point(176, 137)
        Me.kg.Name = "kg"
        Me.kg.Size = New System.Drawing.Size(100, 21)
        Me.kg.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(277, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "元"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.实发工资)
        Me.GroupBox6.Controls.Add(Me.应发工资)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Location = New System.Drawing.Point(671, 215)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(323, 182)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "工资"
        '
        '实发工资
        '
        Me.实发工资.Enabled = False
        Me.实发工资.Font = New System.Drawing.Font("黑体", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.实发工资.ForeColor = System.Drawing.Color.Lime
        Me.实发工资.Location = New System.Drawing.Point(28, 115)
        Me.实发工资.Name = "实发工资"
        Me.实发工资.Size = New System.Drawing.Size(240, 50)
        Me.实发工资.TabIndex = 0
        '
        '应发工资
        '
        Me.应发工资.Enabled = False
        Me.应发工资.Font = New System.Drawing.Font("黑体", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.应发工资.ForeColor = System.Drawing.Color.Red
        Me.应发工资.Location = New System.Drawing.Point(28, 39)
        Me.应发工资.Name = "应发工资"
        Me.应发工资.Size = New System.Drawing.Size(240, 50)
        Me.应发工资.TabIndex = 0
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("黑体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.Location = New System.Drawing.Point(110, 93)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(89, 19)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "实发工资"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("黑体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.Location = New System.Drawing.Point(110, 17)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(89, 19)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "应发工资"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("黑体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.Location = New System.Drawing.Point(274, 52)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 19)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "元"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("黑体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.Location = New System.Drawing.Point(274, 122)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 19)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "元"
        '
        'caidan
        '
        Me.caidan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.计算工资ToolStripMenuItem, Me.清零ToolStripMenuItem, Me.退出ToolStripMenuItem})
        Me.caidan.Name = "caidan"
        Me.caidan.Size = New System.Drawing.Size(119, 70)
        '
        '计算工资ToolStripMenuItem
        '
        Me.计算工资ToolStripMenuItem.Name = "计算工资ToolStripMenuItem"
        Me.计算工资ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.计算工资ToolStripMenuItem.Text = "计算工资"
        '
        '清零ToolStripMenuItem
        '
        Me.清零ToolStripMenuItem.Name = "清零ToolStripMenuItem"
        Me.清零ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.清零ToolStripMenuItem.Text = "清零"
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.说明)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 403)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(982, 118)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "说明与帮助"
        '
        '说明
        '
        Me.说明.Location = New System.Drawing.Point(8, 20)
        Me.说明.Multiline = True
        Me.说明.Name = "说明"
        Me.说明.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.说明.Size = New System.Drawing.Size(968, 92)
        Me.说明.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 533)
        Me.ContextMenuStrip = Me.caidan
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "薪资计算器-未登录"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.caidan.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 登录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents G3 As System.Windows.Forms.TextBox
    Friend WithEvents G2 As System.Windows.Forms.TextBox
    Friend WithEvents G1 As System.Windows.Forms.TextBox
    Friend WithEvents G33 As System.Windows.Forms.TextBox
    Friend WithEvents G22 As System.Windows.Forms.TextBox
    Friend WithEvents G11 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents 工作时数 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents jx As System.Windows.Forms.TextBox
    Friend WithEvents dx As System.Windows.Forms.TextBox
    Friend WithEvents 工作天数 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents b2 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents j2 As System.Windows.Forms.TextBox
    Friend WithEvents b3 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents b1 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents j3 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents j1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents sb As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents gjj As System.Windows.Forms.TextBox
    Friend WithEvents gs As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents bjt As System.Windows.Forms.TextBox
    Friend WithEvents sjt As System.Windows.Forms.TextBox
    Friend WithEvents bj As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents sj As System.Windows.Forms.TextBox
    Friend WithEvents kgt As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents kg As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents caidan As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 计算工资ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 清零ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents hs As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents 实发工资 As System.Windows.Forms.TextBox
    Friend WithEvents 应发工资 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents zs As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents 退出ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents zts As System.Windows.Forms.TextBox
    Friend WithEvents zt As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents yx As System.Windows.Forms.TextBox
    Friend WithEvents yxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents 说明 As System.Windows.Forms.TextBox

End Class
