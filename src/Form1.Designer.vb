<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WB1 = New System.Windows.Forms.WebBrowser()
        Me.ex = New System.Windows.Forms.Button()
        Me.cln_lj = New System.Windows.Forms.Button()
        Me.unins = New System.Windows.Forms.Button()
        Me.onekey = New System.Windows.Forms.Button()
        Me.ProBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBox = New System.Windows.Forms.TextBox()
        Me.lock = New System.Windows.Forms.Button()
        Me.un_lock = New System.Windows.Forms.Button()
        Me.status = New System.Windows.Forms.Label()
        Me.Fast = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lock_status = New System.Windows.Forms.Label()
        Me.unlock_1 = New System.Windows.Forms.Button()
        Me.pro_mode = New System.Windows.Forms.Button()
        Me.expl = New System.Windows.Forms.Button()
        Me.yh = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ins_gp = New System.Windows.Forms.Button()
        Me.lanshare = New System.Windows.Forms.Button()
        Me.uninstall2 = New System.Windows.Forms.Button()
        Me.compmgmt = New System.Windows.Forms.Button()
        Me.msconfig = New System.Windows.Forms.Button()
        Me.spool = New System.Windows.Forms.Button()
        Me.appdata = New System.Windows.Forms.Button()
        Me.ncpa = New System.Windows.Forms.Button()
        Me.task = New System.Windows.Forms.Button()
        Me.taskmsg = New System.Windows.Forms.Button()
        Me.services = New System.Windows.Forms.Button()
        Me.control = New System.Windows.Forms.Button()
        Me.Ver = New System.Windows.Forms.Label()
        Me.info = New System.Windows.Forms.Label()
        Me.SController = New System.ServiceProcess.ServiceController()
        Me.softmage = New System.Windows.Forms.Button()
        Me.softlist = New System.Windows.Forms.ListBox()
        Me.xtyh = New System.Windows.Forms.GroupBox()
        Me.win11 = New System.Windows.Forms.CheckBox()
        Me.nocort = New System.Windows.Forms.CheckBox()
        Me.network = New System.Windows.Forms.CheckBox()
        Me.yuhua_back = New System.Windows.Forms.Button()
        Me.start_yuhua = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.selectall = New System.Windows.Forms.CheckBox()
        Me.closeser = New System.Windows.Forms.CheckBox()
        Me.show_icon = New System.Windows.Forms.CheckBox()
        Me.closedefender = New System.Windows.Forms.CheckBox()
        Me.noupdata = New System.Windows.Forms.CheckBox()
        Me.softmgr = New System.Windows.Forms.GroupBox()
        Me.xiezai = New System.Windows.Forms.Button()
        Me.softmgr_back = New System.Windows.Forms.Button()
        Me.wb2 = New System.Windows.Forms.WebBrowser()
        Me.pingbi = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.xtyh.SuspendLayout()
        Me.softmgr.SuspendLayout()
        Me.SuspendLayout()
        '
        'WB1
        '
        Me.WB1.IsWebBrowserContextMenuEnabled = False
        Me.WB1.Location = New System.Drawing.Point(470, 31)
        Me.WB1.Name = "WB1"
        Me.WB1.ScriptErrorsSuppressed = True
        Me.WB1.ScrollBarsEnabled = False
        Me.WB1.Size = New System.Drawing.Size(111, 90)
        Me.WB1.TabIndex = 0
        Me.WB1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'ex
        '
        Me.ex.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ex.Location = New System.Drawing.Point(12, 495)
        Me.ex.Name = "ex"
        Me.ex.Size = New System.Drawing.Size(90, 30)
        Me.ex.TabIndex = 1
        Me.ex.TabStop = False
        Me.ex.Text = "退出"
        Me.ex.UseVisualStyleBackColor = True
        '
        'cln_lj
        '
        Me.cln_lj.Location = New System.Drawing.Point(12, 210)
        Me.cln_lj.Name = "cln_lj"
        Me.cln_lj.Size = New System.Drawing.Size(90, 30)
        Me.cln_lj.TabIndex = 3
        Me.cln_lj.Text = "清除垃圾文件"
        Me.cln_lj.UseVisualStyleBackColor = True
        '
        'unins
        '
        Me.unins.Location = New System.Drawing.Point(12, 165)
        Me.unins.Name = "unins"
        Me.unins.Size = New System.Drawing.Size(90, 30)
        Me.unins.TabIndex = 4
        Me.unins.Text = "批量卸载软件"
        Me.unins.UseVisualStyleBackColor = True
        '
        'onekey
        '
        Me.onekey.Location = New System.Drawing.Point(340, 65)
        Me.onekey.Name = "onekey"
        Me.onekey.Size = New System.Drawing.Size(90, 30)
        Me.onekey.TabIndex = 5
        Me.onekey.Text = "1.一键屏蔽"
        Me.onekey.UseVisualStyleBackColor = True
        '
        'ProBar1
        '
        Me.ProBar1.Location = New System.Drawing.Point(55, 391)
        Me.ProBar1.Name = "ProBar1"
        Me.ProBar1.Size = New System.Drawing.Size(375, 23)
        Me.ProBar1.TabIndex = 7
        '
        'TextBox
        '
        Me.TextBox.ForeColor = System.Drawing.SystemColors.InfoText
        Me.TextBox.Location = New System.Drawing.Point(72, 74)
        Me.TextBox.Name = "TextBox"
        Me.TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox.Size = New System.Drawing.Size(201, 21)
        Me.TextBox.TabIndex = 8
        Me.TextBox.Text = "进程名..."
        '
        'lock
        '
        Me.lock.Location = New System.Drawing.Point(72, 114)
        Me.lock.Name = "lock"
        Me.lock.Size = New System.Drawing.Size(69, 26)
        Me.lock.TabIndex = 9
        Me.lock.Text = "清理服务"
        Me.lock.UseVisualStyleBackColor = True
        '
        'un_lock
        '
        Me.un_lock.Location = New System.Drawing.Point(191, 114)
        Me.un_lock.Name = "un_lock"
        Me.un_lock.Size = New System.Drawing.Size(68, 26)
        Me.un_lock.TabIndex = 10
        Me.un_lock.Text = "解除屏蔽"
        Me.un_lock.UseVisualStyleBackColor = True
        '
        'status
        '
        Me.status.AutoSize = True
        Me.status.Location = New System.Drawing.Point(53, 366)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(41, 12)
        Me.status.TabIndex = 11
        Me.status.Text = "状态栏"
        '
        'Fast
        '
        Me.Fast.Location = New System.Drawing.Point(340, 114)
        Me.Fast.Name = "Fast"
        Me.Fast.Size = New System.Drawing.Size(90, 30)
        Me.Fast.TabIndex = 12
        Me.Fast.Text = "2.系统加速"
        Me.Fast.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.lock_status)
        Me.GroupBox1.Controls.Add(Me.un_lock)
        Me.GroupBox1.Controls.Add(Me.lock)
        Me.GroupBox1.Controls.Add(Me.TextBox)
        Me.GroupBox1.Controls.Add(Me.onekey)
        Me.GroupBox1.Controls.Add(Me.Fast)
        Me.GroupBox1.Controls.Add(Me.status)
        Me.GroupBox1.Controls.Add(Me.ProBar1)
        Me.GroupBox1.Controls.Add(Me.unlock_1)
        Me.GroupBox1.Location = New System.Drawing.Point(121, 87)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(724, 462)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "广告屏蔽-系统加速-系统清理"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(625, 422)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 28)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "返  回"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lock_status
        '
        Me.lock_status.AutoSize = True
        Me.lock_status.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.lock_status.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lock_status.Location = New System.Drawing.Point(111, 48)
        Me.lock_status.Name = "lock_status"
        Me.lock_status.Size = New System.Drawing.Size(132, 17)
        Me.lock_status.TabIndex = 17
        Me.lock_status.Text = "手动屏蔽进程 回车确认"
        '
        'unlock_1
        '
        Me.unlock_1.Location = New System.Drawing.Point(340, 176)
        Me.unlock_1.Name = "unlock_1"
        Me.unlock_1.Size = New System.Drawing.Size(90, 30)
        Me.unlock_1.TabIndex = 15
        Me.unlock_1.Text = "解除屏蔽"
        Me.unlock_1.UseVisualStyleBackColor = True
        '
        'pro_mode
        '
        Me.pro_mode.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.pro_mode.Location = New System.Drawing.Point(12, 372)
        Me.pro_mode.Name = "pro_mode"
        Me.pro_mode.Size = New System.Drawing.Size(90, 29)
        Me.pro_mode.TabIndex = 16
        Me.pro_mode.Text = "系统功能"
        Me.pro_mode.UseVisualStyleBackColor = True
        '
        'expl
        '
        Me.expl.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.expl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.expl.Location = New System.Drawing.Point(12, 448)
        Me.expl.Name = "expl"
        Me.expl.Size = New System.Drawing.Size(90, 29)
        Me.expl.TabIndex = 17
        Me.expl.Text = "测试功能"
        Me.expl.UseVisualStyleBackColor = True
        '
        'yh
        '
        Me.yh.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.yh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.yh.Location = New System.Drawing.Point(12, 322)
        Me.yh.Name = "yh"
        Me.yh.Size = New System.Drawing.Size(90, 29)
        Me.yh.TabIndex = 16
        Me.yh.Text = "系统优化"
        Me.yh.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.ins_gp)
        Me.GroupBox2.Controls.Add(Me.lanshare)
        Me.GroupBox2.Controls.Add(Me.uninstall2)
        Me.GroupBox2.Controls.Add(Me.compmgmt)
        Me.GroupBox2.Controls.Add(Me.msconfig)
        Me.GroupBox2.Controls.Add(Me.spool)
        Me.GroupBox2.Controls.Add(Me.appdata)
        Me.GroupBox2.Controls.Add(Me.ncpa)
        Me.GroupBox2.Controls.Add(Me.task)
        Me.GroupBox2.Controls.Add(Me.taskmsg)
        Me.GroupBox2.Controls.Add(Me.services)
        Me.GroupBox2.Controls.Add(Me.control)
        Me.GroupBox2.Location = New System.Drawing.Point(737, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(229, 148)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "系统快捷方式"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(643, 425)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 29)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "返 回"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ins_gp
        '
        Me.ins_gp.Location = New System.Drawing.Point(412, 211)
        Me.ins_gp.Name = "ins_gp"
        Me.ins_gp.Size = New System.Drawing.Size(81, 29)
        Me.ins_gp.TabIndex = 16
        Me.ins_gp.Text = "安装组策略"
        Me.ins_gp.UseVisualStyleBackColor = True
        '
        'lanshare
        '
        Me.lanshare.Location = New System.Drawing.Point(101, 211)
        Me.lanshare.Name = "lanshare"
        Me.lanshare.Size = New System.Drawing.Size(81, 29)
        Me.lanshare.TabIndex = 15
        Me.lanshare.Text = "局域网共享 "
        Me.lanshare.UseVisualStyleBackColor = True
        '
        'uninstall2
        '
        Me.uninstall2.Location = New System.Drawing.Point(253, 159)
        Me.uninstall2.Name = "uninstall2"
        Me.uninstall2.Size = New System.Drawing.Size(81, 29)
        Me.uninstall2.TabIndex = 14
        Me.uninstall2.Text = "卸载程序"
        Me.uninstall2.UseVisualStyleBackColor = True
        '
        'compmgmt
        '
        Me.compmgmt.Location = New System.Drawing.Point(412, 101)
        Me.compmgmt.Name = "compmgmt"
        Me.compmgmt.Size = New System.Drawing.Size(92, 29)
        Me.compmgmt.TabIndex = 13
        Me.compmgmt.Text = "计算机管理"
        Me.compmgmt.UseVisualStyleBackColor = True
        '
        'msconfig
        '
        Me.msconfig.Location = New System.Drawing.Point(253, 211)
        Me.msconfig.Name = "msconfig"
        Me.msconfig.Size = New System.Drawing.Size(81, 29)
        Me.msconfig.TabIndex = 12
        Me.msconfig.Text = "MSConfig"
        Me.msconfig.UseVisualStyleBackColor = True
        '
        'spool
        '
        Me.spool.Location = New System.Drawing.Point(253, 44)
        Me.spool.Name = "spool"
        Me.spool.Size = New System.Drawing.Size(81, 29)
        Me.spool.TabIndex = 11
        Me.spool.Text = "打印机修复"
        Me.spool.UseVisualStyleBackColor = True
        '
        'appdata
        '
        Me.appdata.Location = New System.Drawing.Point(412, 159)
        Me.appdata.Name = "appdata"
        Me.appdata.Size = New System.Drawing.Size(92, 29)
        Me.appdata.TabIndex = 10
        Me.appdata.Text = "AppData文件夹"
        Me.appdata.UseVisualStyleBackColor = True
        '
        'ncpa
        '
        Me.ncpa.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.ncpa.Location = New System.Drawing.Point(412, 44)
        Me.ncpa.Name = "ncpa"
        Me.ncpa.Size = New System.Drawing.Size(92, 29)
        Me.ncpa.TabIndex = 7
        Me.ncpa.Text = "网络连接"
        Me.ncpa.UseVisualStyleBackColor = True
        '
        'task
        '
        Me.task.Location = New System.Drawing.Point(253, 101)
        Me.task.Name = "task"
        Me.task.Size = New System.Drawing.Size(81, 29)
        Me.task.TabIndex = 5
        Me.task.Text = "计划任务"
        Me.task.UseVisualStyleBackColor = True
        '
        'taskmsg
        '
        Me.taskmsg.Location = New System.Drawing.Point(101, 44)
        Me.taskmsg.Name = "taskmsg"
        Me.taskmsg.Size = New System.Drawing.Size(81, 29)
        Me.taskmsg.TabIndex = 2
        Me.taskmsg.Text = "任务管理器"
        Me.taskmsg.UseVisualStyleBackColor = True
        '
        'services
        '
        Me.services.Location = New System.Drawing.Point(101, 101)
        Me.services.Name = "services"
        Me.services.Size = New System.Drawing.Size(81, 29)
        Me.services.TabIndex = 1
        Me.services.Text = "系统服务"
        Me.services.UseVisualStyleBackColor = True
        '
        'control
        '
        Me.control.Location = New System.Drawing.Point(101, 159)
        Me.control.Name = "control"
        Me.control.Size = New System.Drawing.Size(81, 29)
        Me.control.TabIndex = 0
        Me.control.Text = "控制面板"
        Me.control.UseVisualStyleBackColor = True
        '
        'Ver
        '
        Me.Ver.AutoSize = True
        Me.Ver.Location = New System.Drawing.Point(246, 57)
        Me.Ver.Name = "Ver"
        Me.Ver.Size = New System.Drawing.Size(53, 12)
        Me.Ver.TabIndex = 17
        Me.Ver.Text = "25.03.15"
        '
        'info
        '
        Me.info.AutoSize = True
        Me.info.ForeColor = System.Drawing.Color.ForestGreen
        Me.info.Location = New System.Drawing.Point(574, 9)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(77, 12)
        Me.info.TabIndex = 19
        Me.info.Text = "系统信息检测"
        '
        'SController
        '
        Me.SController.ServiceName = "Spooler"
        '
        'softmage
        '
        Me.softmage.Location = New System.Drawing.Point(12, 275)
        Me.softmage.Name = "softmage"
        Me.softmage.Size = New System.Drawing.Size(90, 30)
        Me.softmage.TabIndex = 21
        Me.softmage.Text = "软件管理"
        Me.softmage.UseVisualStyleBackColor = True
        '
        'softlist
        '
        Me.softlist.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.softlist.FormattingEnabled = True
        Me.softlist.ItemHeight = 21
        Me.softlist.Location = New System.Drawing.Point(9, 15)
        Me.softlist.Name = "softlist"
        Me.softlist.Size = New System.Drawing.Size(742, 424)
        Me.softlist.TabIndex = 22
        '
        'xtyh
        '
        Me.xtyh.Controls.Add(Me.win11)
        Me.xtyh.Controls.Add(Me.nocort)
        Me.xtyh.Controls.Add(Me.network)
        Me.xtyh.Controls.Add(Me.yuhua_back)
        Me.xtyh.Controls.Add(Me.start_yuhua)
        Me.xtyh.Controls.Add(Me.Label2)
        Me.xtyh.Controls.Add(Me.Label3)
        Me.xtyh.Controls.Add(Me.selectall)
        Me.xtyh.Controls.Add(Me.closeser)
        Me.xtyh.Controls.Add(Me.show_icon)
        Me.xtyh.Controls.Add(Me.closedefender)
        Me.xtyh.Controls.Add(Me.noupdata)
        Me.xtyh.Location = New System.Drawing.Point(154, 338)
        Me.xtyh.Name = "xtyh"
        Me.xtyh.Size = New System.Drawing.Size(279, 163)
        Me.xtyh.TabIndex = 10
        Me.xtyh.TabStop = False
        Me.xtyh.Text = "系统优化"
        '
        'win11
        '
        Me.win11.AutoSize = True
        Me.win11.Location = New System.Drawing.Point(104, 264)
        Me.win11.Name = "win11"
        Me.win11.Size = New System.Drawing.Size(108, 16)
        Me.win11.TabIndex = 21
        Me.win11.Text = "Windows 11优化"
        Me.win11.UseVisualStyleBackColor = True
        '
        'nocort
        '
        Me.nocort.AutoSize = True
        Me.nocort.Location = New System.Drawing.Point(104, 59)
        Me.nocort.Name = "nocort"
        Me.nocort.Size = New System.Drawing.Size(126, 16)
        Me.nocort.TabIndex = 20
        Me.nocort.Text = "关闭 小娜语音助手"
        Me.nocort.UseVisualStyleBackColor = True
        '
        'network
        '
        Me.network.AutoSize = True
        Me.network.Location = New System.Drawing.Point(104, 240)
        Me.network.Name = "network"
        Me.network.Size = New System.Drawing.Size(174, 16)
        Me.network.TabIndex = 19
        Me.network.Text = "关闭 默认共享、优化局域网"
        Me.network.UseVisualStyleBackColor = True
        '
        'yuhua_back
        '
        Me.yuhua_back.Location = New System.Drawing.Point(258, 360)
        Me.yuhua_back.Name = "yuhua_back"
        Me.yuhua_back.Size = New System.Drawing.Size(66, 24)
        Me.yuhua_back.TabIndex = 18
        Me.yuhua_back.Text = "返 回"
        Me.yuhua_back.UseVisualStyleBackColor = True
        '
        'start_yuhua
        '
        Me.start_yuhua.Location = New System.Drawing.Point(131, 361)
        Me.start_yuhua.Name = "start_yuhua"
        Me.start_yuhua.Size = New System.Drawing.Size(71, 24)
        Me.start_yuhua.TabIndex = 17
        Me.start_yuhua.Text = "开始优化"
        Me.start_yuhua.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(120, 206)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(269, 12)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "SysMain、IP Helper、Windows Time、数据使用量"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(121, 187)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(251, 12)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Windows Search、Diagnostic Policy Service"
        '
        'selectall
        '
        Me.selectall.AutoSize = True
        Me.selectall.Location = New System.Drawing.Point(104, 301)
        Me.selectall.Name = "selectall"
        Me.selectall.Size = New System.Drawing.Size(48, 16)
        Me.selectall.TabIndex = 14
        Me.selectall.Text = "全选"
        Me.selectall.UseVisualStyleBackColor = True
        '
        'closeser
        '
        Me.closeser.AutoSize = True
        Me.closeser.Location = New System.Drawing.Point(104, 163)
        Me.closeser.Name = "closeser"
        Me.closeser.Size = New System.Drawing.Size(72, 16)
        Me.closeser.TabIndex = 13
        Me.closeser.Text = "禁用服务"
        Me.closeser.UseVisualStyleBackColor = True
        '
        'show_icon
        '
        Me.show_icon.AutoSize = True
        Me.show_icon.Location = New System.Drawing.Point(104, 137)
        Me.show_icon.Name = "show_icon"
        Me.show_icon.Size = New System.Drawing.Size(252, 16)
        Me.show_icon.TabIndex = 12
        Me.show_icon.Text = "显示""此电脑、网络、控制面板、用户""图标"
        Me.show_icon.UseVisualStyleBackColor = True
        '
        'closedefender
        '
        Me.closedefender.AutoSize = True
        Me.closedefender.Location = New System.Drawing.Point(104, 112)
        Me.closedefender.Name = "closedefender"
        Me.closedefender.Size = New System.Drawing.Size(198, 16)
        Me.closedefender.TabIndex = 11
        Me.closedefender.Text = "关闭 Windows Defender杀毒软件"
        Me.closedefender.UseVisualStyleBackColor = True
        '
        'noupdata
        '
        Me.noupdata.AutoSize = True
        Me.noupdata.Location = New System.Drawing.Point(104, 86)
        Me.noupdata.Name = "noupdata"
        Me.noupdata.Size = New System.Drawing.Size(102, 16)
        Me.noupdata.TabIndex = 10
        Me.noupdata.Text = "关闭 系统更新"
        Me.noupdata.UseVisualStyleBackColor = True
        '
        'softmgr
        '
        Me.softmgr.Controls.Add(Me.xiezai)
        Me.softmgr.Controls.Add(Me.softmgr_back)
        Me.softmgr.Controls.Add(Me.softlist)
        Me.softmgr.Location = New System.Drawing.Point(571, 372)
        Me.softmgr.Name = "softmgr"
        Me.softmgr.Size = New System.Drawing.Size(202, 105)
        Me.softmgr.TabIndex = 24
        Me.softmgr.TabStop = False
        Me.softmgr.Text = "软件管理"
        '
        'xiezai
        '
        Me.xiezai.Location = New System.Drawing.Point(516, 445)
        Me.xiezai.Name = "xiezai"
        Me.xiezai.Size = New System.Drawing.Size(65, 23)
        Me.xiezai.TabIndex = 25
        Me.xiezai.Text = "卸 载"
        Me.xiezai.UseVisualStyleBackColor = True
        '
        'softmgr_back
        '
        Me.softmgr_back.Location = New System.Drawing.Point(613, 445)
        Me.softmgr_back.Name = "softmgr_back"
        Me.softmgr_back.Size = New System.Drawing.Size(66, 23)
        Me.softmgr_back.TabIndex = 24
        Me.softmgr_back.Text = "返 回"
        Me.softmgr_back.UseVisualStyleBackColor = True
        '
        'wb2
        '
        Me.wb2.CausesValidation = False
        Me.wb2.Location = New System.Drawing.Point(680, 31)
        Me.wb2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb2.Name = "wb2"
        Me.wb2.ScriptErrorsSuppressed = True
        Me.wb2.ScrollBarsEnabled = False
        Me.wb2.Size = New System.Drawing.Size(96, 38)
        Me.wb2.TabIndex = 26
        Me.wb2.Url = New System.Uri("", System.UriKind.Relative)
        Me.wb2.Visible = False
        '
        'pingbi
        '
        Me.pingbi.Location = New System.Drawing.Point(12, 118)
        Me.pingbi.Name = "pingbi"
        Me.pingbi.Size = New System.Drawing.Size(90, 30)
        Me.pingbi.TabIndex = 27
        Me.pingbi.TabStop = False
        Me.pingbi.Text = "屏蔽弹窗"
        Me.pingbi.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(699, 72)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(185, 12)
        Me.LinkLabel1.TabIndex = 28
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "反馈 技术支持：support@mail.example"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.ex
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.softmgr)
        Me.Controls.Add(Me.xtyh)
        Me.Controls.Add(Me.pro_mode)
        Me.Controls.Add(Me.wb2)
        Me.Controls.Add(Me.expl)
        Me.Controls.Add(Me.softmage)
        Me.Controls.Add(Me.info)
        Me.Controls.Add(Me.unins)
        Me.Controls.Add(Me.yh)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Ver)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.WB1)
        Me.Controls.Add(Me.cln_lj)
        Me.Controls.Add(Me.ex)
        Me.Controls.Add(Me.pingbi)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(900, 600)
        Me.MinimumSize = New System.Drawing.Size(900, 600)
        Me.Name = "Form1"
        Me.Text = "UBox工具箱"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.xtyh.ResumeLayout(False)
        Me.xtyh.PerformLayout()
        Me.softmgr.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WB1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ex As System.Windows.Forms.Button
    Friend WithEvents cln_lj As System.Windows.Forms.Button
    Friend WithEvents unins As System.Windows.Forms.Button
    Friend WithEvents onekey As System.Windows.Forms.Button
    Friend WithEvents ProBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lock As System.Windows.Forms.Button
    Friend WithEvents un_lock As System.Windows.Forms.Button
    Friend WithEvents Fast As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lock_status As System.Windows.Forms.Label
    Friend WithEvents unlock_1 As System.Windows.Forms.Button
    Friend WithEvents pro_mode As System.Windows.Forms.Button
    Friend WithEvents expl As System.Windows.Forms.Button
    Friend WithEvents yh As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ins_gp As System.Windows.Forms.Button
    Friend WithEvents lanshare As System.Windows.Forms.Button
    Friend WithEvents uninstall2 As System.Windows.Forms.Button
    Friend WithEvents compmgmt As System.Windows.Forms.Button
    Friend WithEvents msconfig As System.Windows.Forms.Button
    Friend WithEvents spool As System.Windows.Forms.Button
    Friend WithEvents appdata As System.Windows.Forms.Button
    Friend WithEvents ncpa As System.Windows.Forms.Button
    Friend WithEvents task As System.Windows.Forms.Button
    Friend WithEvents taskmsg As System.Windows.Forms.Button
    Friend WithEvents services As System.Windows.Forms.Button
    Friend WithEvents control As System.Windows.Forms.Button
    Friend WithEvents Ver As System.Windows.Forms.Label
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents SController As System.ServiceProcess.ServiceController
    Friend WithEvents softmage As System.Windows.Forms.Button
    Friend WithEvents softlist As System.Windows.Forms.ListBox
    Friend WithEvents xtyh As System.Windows.Forms.GroupBox
    Friend WithEvents win11 As System.Windows.Forms.CheckBox
    Friend WithEvents nocort As System.Windows.Forms.CheckBox
    Friend WithEvents network As System.Windows.Forms.CheckBox
    Friend WithEvents yuhua_back As System.Windows.Forms.Button
    Friend WithEvents start_yuhua As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents selectall As System.Windows.Forms.CheckBox
    Friend WithEvents closeser As System.Windows.Forms.CheckBox
    Friend WithEvents show_icon As System.Windows.Forms.CheckBox
    Friend WithEvents closedefender As System.Windows.Forms.CheckBox
    Friend WithEvents noupdata As System.Windows.Forms.CheckBox
    Friend WithEvents softmgr As System.Windows.Forms.GroupBox
    Friend WithEvents xiezai As System.Windows.Forms.Button
    Friend WithEvents softmgr_back As System.Windows.Forms.Button
    Friend WithEvents wb2 As System.Windows.Forms.WebBrowser
    Friend WithEvents pingbi As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
