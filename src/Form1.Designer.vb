Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.编辑PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.读频RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.写频WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.恢复出厂设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.通信端口CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripComboBox
        Me.帮助HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于TCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel端口 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel_投产日期 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel_出厂日期 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel_最后编辑日期 = New System.Windows.Forms.ToolStripStatusLabel
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.NumericUpDownPA_G = New System.Windows.Forms.NumericUpDown
        Me.Label156 = New System.Windows.Forms.Label
        Me.NumericUpDownMOD_G = New System.Windows.Forms.NumericUpDown
        Me.Label155 = New System.Windows.Forms.Label
        Me.NumericUpDownTONE_G = New System.Windows.Forms.NumericUpDown
        Me.Label154 = New System.Windows.Forms.Label
        Me.NumericUpDownFNG_RX = New System.Windows.Forms.NumericUpDown
        Me.Label153 = New System.Windows.Forms.Label
        Me.NumericUpDownTX_G = New System.Windows.Forms.NumericUpDown
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.NumericUpDownFNG_TX = New System.Windows.Forms.NumericUpDown
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.NumericUpDownCOMP_CTRL_TX = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownCOMP_CTRL = New System.Windows.Forms.NumericUpDown
        Me.Label149 = New System.Windows.Forms.Label
        Me.NumericUpDownCOMP_T = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownVOC_CTRL = New System.Windows.Forms.NumericUpDown
        Me.Label146 = New System.Windows.Forms.Label
        Me.NumericUpDownDAC_FS = New System.Windows.Forms.NumericUpDown
        Me.Label150 = New System.Windows.Forms.Label
        Me.NumericUpDownAAF_G = New System.Windows.Forms.NumericUpDown
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.NumericUpDownSI_CTRL1 = New System.Windows.Forms.NumericUpDown
        Me.Label145 = New System.Windows.Forms.Label
        Me.NumericUpDownSI_CTRL0 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox_ToneChangEn = New System.Windows.Forms.CheckBox
        Me.CheckBox_FRDispEn = New System.Windows.Forms.CheckBox
        Me.CheckBox_Write_Range = New System.Windows.Forms.CheckBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBoxMinFreqRang = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.CheckBox_出厂日期 = New System.Windows.Forms.CheckBox
        Me.TextBoxMaxFreqRang = New System.Windows.Forms.TextBox
        Me.CheckBox_投产日期 = New System.Windows.Forms.CheckBox
        Me.TextBoxSpread_MinBrand_2 = New System.Windows.Forms.TextBox
        Me.CheckBox写频快捷键Alt = New System.Windows.Forms.CheckBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.CheckBox整机快捷键 = New System.Windows.Forms.CheckBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label75 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label76 = New System.Windows.Forms.Label
        Me.CheckBoxChangeSTEPEn = New System.Windows.Forms.CheckBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.CheckBox_41H_14BIT = New System.Windows.Forms.CheckBox
        Me.NumericUpDown_pga_gain = New System.Windows.Forms.NumericUpDown
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBoxSpread_MaxBrand_2 = New System.Windows.Forms.TextBox
        Me.GroupBox功率调试 = New System.Windows.Forms.GroupBox
        Me.TextBox高频率低功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率中功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率低功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率中功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率 = New System.Windows.Forms.TextBox
        Me.TextBox低频率低功率 = New System.Windows.Forms.TextBox
        Me.Label低功率 = New System.Windows.Forms.Label
        Me.TextBox低频率中功率 = New System.Windows.Forms.TextBox
        Me.Label中功率 = New System.Windows.Forms.Label
        Me.TextBox低频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox低频率 = New System.Windows.Forms.TextBox
        Me.Label高功率 = New System.Windows.Forms.Label
        Me.Label功率调整频率 = New System.Windows.Forms.Label
        Me.NumericUpDown_gain_tx = New System.Windows.Forms.NumericUpDown
        Me.GroupBox调试窄带 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_特2_DEV_5_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特2_DEV_4_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特2_DEV_3_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特2_DEV_1_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特2_DEV_2_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_5_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_4_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_1_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_3_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_2_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_正常_DEV_5_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_正常_DEV_4_N = New System.Windows.Forms.NumericUpDown
        Me.Label103 = New System.Windows.Forms.Label
        Me.NumericUpDown_正常_DEV_1_N = New System.Windows.Forms.NumericUpDown
        Me.Label104 = New System.Windows.Forms.Label
        Me.NumericUpDown_正常_DEV_3_N = New System.Windows.Forms.NumericUpDown
        Me.Label105 = New System.Windows.Forms.Label
        Me.NumericUpDown_正常_DEV_2_N = New System.Windows.Forms.NumericUpDown
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox窄1750幅度 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox窄DTMF幅度 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox窄DCS频偏 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox窄CTC频偏 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_WhisperMICGain = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_对比度 = New System.Windows.Forms.NumericUpDown
        Me.Label143 = New System.Windows.Forms.Label
        Me.TextBoxVOX关闭阀值 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox发射最高电压 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox晶体偏差 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox发射2级 = New System.Windows.Forms.TextBox
        Me.TextBox发射1级 = New System.Windows.Forms.TextBox
        Me.TextBox发射低压 = New System.Windows.Forms.TextBox
        Me.TextBox待机2级 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox待机1级 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox待机低压 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox调试VOX等级9级 = New System.Windows.Forms.TextBox
        Me.TextBox调试VOX等级1级 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label调试静噪等级9级 = New System.Windows.Forms.Label
        Me.Label调试静噪等级1级 = New System.Windows.Forms.Label
        Me.NumericUpDown_voice_gain_tx = New System.Windows.Forms.NumericUpDown
        Me.GroupBox调试宽带 = New System.Windows.Forms.GroupBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.NumericUpDown_特2_DEV_5_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特2_DEV_4_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特2_DEV_3_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特2_DEV_1_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特2_DEV_2_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_5_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_4_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_1_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_3_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_特1_DEV_2_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_正常_DEV_5_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_正常_DEV_4_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_正常_DEV_1_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_正常_DEV_3_W = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_正常_DEV_2_W = New System.Windows.Forms.NumericUpDown
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox宽1750幅度 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox宽DTMF幅度 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox宽DCS频偏 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox宽CTC频偏 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.NumericUpDown_voice_gain_rx = New System.Windows.Forms.NumericUpDown
        Me.TextBoxSpread_MinBrand_1 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.NumericUpDown_pow_gain = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxSpread_Type_Mode = New System.Windows.Forms.ComboBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBoxSpread_MaxBrand_1 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.NumericUpDown_40H = New System.Windows.Forms.NumericUpDown
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox密码 = New System.Windows.Forms.TextBox
        Me.Label密码 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ComboBox_中间代码 = New System.Windows.Forms.ComboBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.ComboBox组码 = New System.Windows.Forms.ComboBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.ComboBox_自动应答 = New System.Windows.Forms.ComboBox
        Me.ComboBox_DTMF信令 = New System.Windows.Forms.ComboBox
        Me.ComboBox_帧解码超时 = New System.Windows.Forms.ComboBox
        Me.ComboBox自动复位时间 = New System.Windows.Forms.ComboBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.CheckBox显示PTTID = New System.Windows.Forms.CheckBox
        Me.TextBox_紧急报警码 = New System.Windows.Forms.TextBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.TextBox激活 = New System.Windows.Forms.TextBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.TextBox遥毙 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.TextBox遥晕 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.ComboBoxDTMF工作状态 = New System.Windows.Forms.ComboBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.Column别名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDTMF码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox_DKey = New System.Windows.Forms.ComboBox
        Me.CheckBox发送ANI = New System.Windows.Forms.CheckBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.TextBox_ANI_EndTx = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.ComboBox特殊码延时 = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.ComboBox预载波时间 = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.CheckBox侧音 = New System.Windows.Forms.CheckBox
        Me.TextBoxPTTID = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBoxPTTID发射 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBox数码延时时间 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.ComboBox首位DTMF码延时 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox数码间隔时间 = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button读密码 = New System.Windows.Forms.Button
        Me.Button密码修改 = New System.Windows.Forms.Button
        Me.TextBox确认新密码 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox显示写频密码 = New System.Windows.Forms.TextBox
        Me.TextBox写频密码 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox_ANIID = New System.Windows.Forms.TextBox
        Me.ComboBoxDTMF = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.ComboBox_QuickCallID = New System.Windows.Forms.ComboBox
        Me.ComboBox_静噪模式 = New System.Windows.Forms.ComboBox
        Me.ComboBox_Whisper = New System.Windows.Forms.ComboBox
        Me.ComboBox_扰频 = New System.Windows.Forms.ComboBox
        Me.ComboBox_Companding = New System.Windows.Forms.ComboBox
        Me.ComboBox倒频 = New System.Windows.Forms.ComboBox
        Me.ComboBox差频方向 = New System.Windows.Forms.ComboBox
        Me.Label差频方向 = New System.Windows.Forms.Label
        Me.ComboBox扫描添加 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label差频值 = New System.Windows.Forms.Label
        Me.ComboBox繁忙禁发 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox差频值 = New System.Windows.Forms.TextBox
        Me.ComboBox发射功率 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBox宽窄带 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox亚音频编码 = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ComboBox亚音频解码 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox接收频率 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox发射频率 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboBox背光灯模式 = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.CheckBox中功率 = New System.Windows.Forms.CheckBox
        Me.TextBox频段1密码 = New System.Windows.Forms.TextBox
        Me.ComboBox_HomeCH = New System.Windows.Forms.ComboBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.ComboBox紧急信道 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label频段1密码 = New System.Windows.Forms.Label
        Me.ComboBoxCall铃 = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.CheckBox扩频 = New System.Windows.Forms.CheckBox
        Me.TextBox电子串号 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.CheckBox启用收音机 = New System.Windows.Forms.CheckBox
        Me.ComboBox优先信道 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBox自动关机 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox声控延时 = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ComboBox消除尾音 = New System.Windows.Forms.ComboBox
        Me.Label消除尾音 = New System.Windows.Forms.Label
        Me.CheckBox键锁定 = New System.Windows.Forms.CheckBox
        Me.TextBox开机显示1 = New System.Windows.Forms.TextBox
        Me.CheckBox显示信道别名 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox_开机密码 = New System.Windows.Forms.TextBox
        Me.TextBox开机显示2 = New System.Windows.Forms.TextBox
        Me.CheckBox收音机自动切换 = New System.Windows.Forms.CheckBox
        Me.ComboBox步进频率 = New System.Windows.Forms.ComboBox
        Me.CheckBox省电 = New System.Windows.Forms.CheckBox
        Me.CheckBox按键音 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox键盘锁 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox紧急呼叫开关 = New System.Windows.Forms.ComboBox
        Me.ComboBox扫描模式 = New System.Windows.Forms.ComboBox
        Me.Label紧急呼叫开关 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox工作模式 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox发射结束音 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox超时禁发 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox背光灯 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox声控增益 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox静噪等级 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column接收频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column发射频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column亚音频解码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column亚音频编码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column发射功率 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column宽窄带 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column繁忙禁发 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扫描添加 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column倒频 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnCompanding = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扰频 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnWhisper = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column静噪模式 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnDTMF = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnQuickCallID = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnANIID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column信道别名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.CheckBox开机密码 = New System.Windows.Forms.CheckBox
        Me.CheckBox显示功率菜单 = New System.Windows.Forms.CheckBox
        Me.CheckBox屏蔽菜单 = New System.Windows.Forms.CheckBox
        Me.CheckBox频率模式开 = New System.Windows.Forms.CheckBox
        Me.CheckBox倒频 = New System.Windows.Forms.CheckBox
        Me.ComboBox宽窄带总设 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.ComboBox发射时间 = New System.Windows.Forms.ComboBox
        Me.Label发射时间 = New System.Windows.Forms.Label
        Me.ComboBox接收时间 = New System.Windows.Forms.ComboBox
        Me.Label接收时间 = New System.Windows.Forms.Label
        Me.TextBox窄4550MHZ频偏 = New System.Windows.Forms.TextBox
        Me.TextBox窄4095MHZ频偏 = New System.Windows.Forms.TextBox
        Me.TextBox窄频偏 = New System.Windows.Forms.TextBox
        Me.TextBox宽4550MHZ频偏 = New System.Windows.Forms.TextBox
        Me.TextBox宽4095MHZ频偏 = New System.Windows.Forms.TextBox
        Me.TextBox宽频偏 = New System.Windows.Forms.TextBox
        Me.TextBox窄带关闭阀值 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox窄带开启阀值 = New System.Windows.Forms.TextBox
        Me.TextBox宽带关闭阀值 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox宽带噪声开启阀值 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox调试静噪等级9级 = New System.Windows.Forms.TextBox
        Me.TextBox调试静噪等级1级 = New System.Windows.Forms.TextBox
        Me.Label调试静噪等级 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox频段2频率 = New System.Windows.Forms.TextBox
        Me.ComboBox频段号 = New System.Windows.Forms.ComboBox
        Me.TextBox频段2密码 = New System.Windows.Forms.TextBox
        Me.Label频段2频率 = New System.Windows.Forms.Label
        Me.Label频段号 = New System.Windows.Forms.Label
        Me.TextBox频段频率1 = New System.Windows.Forms.TextBox
        Me.Label频段1频率 = New System.Windows.Forms.Label
        Me.ComboBox频段数 = New System.Windows.Forms.ComboBox
        Me.Label频段数 = New System.Windows.Forms.Label
        Me.Label频段2密码 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_n_agc_thd = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownwnmodu_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.Label95 = New System.Windows.Forms.Label
        Me.NumericUpDownmodu_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_n_agc_target_pwr = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.NumericUpDownnnoise2_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_w_agc_thd = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownnoise2_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.NumericUpDown_w_agc_target_pwr = New System.Windows.Forms.NumericUpDown
        Me.Label93 = New System.Windows.Forms.Label
        Me.NumericUpDownrssi3_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownrssi3_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.NumericUpDownpkdet_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownpkdet_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label88 = New System.Windows.Forms.Label
        Me.NumericUpDownwnmodu_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownmodu_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.NumericUpDownnnoise2_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownnoise2_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label90 = New System.Windows.Forms.Label
        Me.NumericUpDownrssi3_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownrssi3_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label91 = New System.Windows.Forms.Label
        Me.NumericUpDownpkdet_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownpkdet_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label92 = New System.Windows.Forms.Label
        Me.CheckBoxsq_pkdet_n = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_fm_modu_n = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_pkdet_w = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_fm_modu_w = New System.Windows.Forms.CheckBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Column1_Freq = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1_W_RSSI = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column1_W_NOISE = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column1_N_RSSI = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column1_N_NOISE = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL9_NOISE_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_NOISE_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL9_NOISE_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_NOISE_OPEN = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_OPEN = New System.Windows.Forms.NumericUpDown
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL1_NOISE_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_OPEN = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_OPEN = New System.Windows.Forms.NumericUpDown
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDownPA_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMOD_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTONE_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFNG_RX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTX_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFNG_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCOMP_CTRL_TX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCOMP_CTRL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCOMP_T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownVOC_CTRL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDAC_FS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAAF_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSI_CTRL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSI_CTRL0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_pga_gain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox功率调试.SuspendLayout()
        CType(Me.NumericUpDown_gain_tx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox调试窄带.SuspendLayout()
        CType(Me.NumericUpDown_特2_DEV_5_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特2_DEV_4_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特2_DEV_3_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特2_DEV_1_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特2_DEV_2_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_5_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_4_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_1_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_3_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_2_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_5_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_4_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_1_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_3_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_2_N, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericUpDown_WhisperMICGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_对比度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_voice_gain_tx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox调试宽带.SuspendLayout()
        CType(Me.NumericUpDown_特2_DEV_5_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特2_DEV_4_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特2_DEV_3_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特2_DEV_1_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特2_DEV_2_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_5_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_4_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_1_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_3_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_特1_DEV_2_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_5_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_4_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_1_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_3_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_正常_DEV_2_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_voice_gain_rx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_pow_gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_40H, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDown_n_agc_thd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownwnmodu_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownmodu_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_n_agc_target_pwr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnnoise2_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_w_agc_thd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnoise2_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_w_agc_target_pwr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownwnmodu_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownmodu_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnnoise2_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnoise2_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.编辑PToolStripMenuItem, Me.通信端口CToolStripMenuItem, Me.帮助HToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '文件FToolStripMenuItem
        '
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.保存SToolStripMenuItem, Me.ToolStripSeparator1, Me.退出XToolStripMenuItem})
        Me.文件FToolStripMenuItem.Name = "文件FToolStripMenuItem"
        resources.ApplyResources(Me.文件FToolStripMenuItem, "文件FToolStripMenuItem")
        '
        '新建NToolStripMenuItem
        '
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        resources.ApplyResources(Me.新建NToolStripMenuItem, "新建NToolStripMenuItem")
        '
        '打开OToolStripMenuItem
        '
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        resources.ApplyResources(Me.打开OToolStripMenuItem, "打开OToolStripMenuItem")
        '
        '保存SToolStripMenuItem
        '
        Me.保存SToolStripMenuItem.Name = "保存SToolStripMenuItem"
        resources.ApplyResources(Me.保存SToolStripMenuItem, "保存SToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '退出XToolStripMenuItem
        '
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        resources.ApplyResources(Me.退出XToolStripMenuItem, "退出XToolStripMenuItem")
        '
        '编辑PToolStripMenuItem
        '
        Me.编辑PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.读频RToolStripMenuItem, Me.写频WToolStripMenuItem, Me.恢复出厂设置ToolStripMenuItem})
        Me.编辑PToolStripMenuItem.Name = "编辑PToolStripMenuItem"
        resources.ApplyResources(Me.编辑PToolStripMenuItem, "编辑PToolStripMenuItem")
        '
        '读频RToolStripMenuItem
        '
        Me.读频RToolStripMenuItem.Name = "读频RToolStripMenuItem"
        resources.ApplyResources(Me.读频RToolStripMenuItem, "读频RToolStripMenuItem")
        '
        '写频WToolStripMenuItem
        '
        Me.写频WToolStripMenuItem.Name = "写频WToolStripMenuItem"
        resources.ApplyResources(Me.写频WToolStripMenuItem, "写频WToolStripMenuItem")
        '
        '恢复出厂设置ToolStripMenuItem
        '
        Me.恢复出厂设置ToolStripMenuItem.Name = "恢复出厂设置ToolStripMenuItem"
        resources.ApplyResources(Me.恢复出厂设置ToolStripMenuItem, "恢复出厂设置ToolStripMenuItem")
        '
        '通信端口CToolStripMenuItem
        '
        Me.通信端口CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMToolStripMenuItem})
        Me.通信端口CToolStripMenuItem.Name = "通信端口CToolStripMenuItem"
        resources.ApplyResources(Me.通信端口CToolStripMenuItem, "通信端口CToolStripMenuItem")
        '
        'COMToolStripMenuItem
        '
        Me.COMToolStripMenuItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        resources.ApplyResources(Me.COMToolStripMenuItem, "COMToolStripMenuItem")
        '
        '帮助HToolStripMenuItem
        '
        Me.帮助HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于TCToolStripMenuItem})
        Me.帮助HToolStripMenuItem.Name = "帮助HToolStripMenuItem"
        resources.ApplyResources(Me.帮助HToolStripMenuItem, "帮助HToolStripMenuItem")
        '
        '关于TCToolStripMenuItem
        '
        Me.关于TCToolStripMenuItem.Name = "关于TCToolStripMenuItem"
        resources.ApplyResources(Me.关于TCToolStripMenuItem, "关于TCToolStripMenuItem")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ToolStripSeparator4, Me.ToolStripLabel2})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton5.Image = My.Resources.Resources._1
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Image = My.Resources.Resources.china_flag
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Image = My.Resources.Resources.united_kingdom_great_britain
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel端口, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel_投产日期, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel_出厂日期, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel_最后编辑日期})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel端口
        '
        Me.ToolStripStatusLabel端口.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel端口.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel端口.Name = "ToolStripStatusLabel端口"
        resources.ApplyResources(Me.ToolStripStatusLabel端口, "ToolStripStatusLabel端口")
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ToolStripStatusLabel_投产日期
        '
        Me.ToolStripStatusLabel_投产日期.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_投产日期.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel_投产日期.Name = "ToolStripStatusLabel_投产日期"
        resources.ApplyResources(Me.ToolStripStatusLabel_投产日期, "ToolStripStatusLabel_投产日期")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripStatusLabel_出厂日期
        '
        Me.ToolStripStatusLabel_出厂日期.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_出厂日期.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel_出厂日期.Name = "ToolStripStatusLabel_出厂日期"
        resources.ApplyResources(Me.ToolStripStatusLabel_出厂日期, "ToolStripStatusLabel_出厂日期")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        '
        'ToolStripStatusLabel_最后编辑日期
        '
        Me.ToolStripStatusLabel_最后编辑日期.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_最后编辑日期.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel_最后编辑日期.Name = "ToolStripStatusLabel_最后编辑日期"
        resources.ApplyResources(Me.ToolStripStatusLabel_最后编辑日期, "ToolStripStatusLabel_最后编辑日期")
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.RtsEnable = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.TextBox密码)
        Me.TabPage3.Controls.Add(Me.Label密码)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupBox10)
        Me.GroupBox7.Controls.Add(Me.CheckBox_ToneChangEn)
        Me.GroupBox7.Controls.Add(Me.CheckBox_FRDispEn)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Write_Range)
        Me.GroupBox7.Controls.Add(Me.Label78)
        Me.GroupBox7.Controls.Add(Me.TextBoxMinFreqRang)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.CheckBox_出厂日期)
        Me.GroupBox7.Controls.Add(Me.TextBoxMaxFreqRang)
        Me.GroupBox7.Controls.Add(Me.CheckBox_投产日期)
        Me.GroupBox7.Controls.Add(Me.TextBoxSpread_MinBrand_2)
        Me.GroupBox7.Controls.Add(Me.CheckBox写频快捷键Alt)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.CheckBox整机快捷键)
        Me.GroupBox7.Controls.Add(Me.Label74)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.CheckBoxChangeSTEPEn)
        Me.GroupBox7.Controls.Add(Me.Label83)
        Me.GroupBox7.Controls.Add(Me.CheckBox_41H_14BIT)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_pga_gain)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.TextBoxSpread_MaxBrand_2)
        Me.GroupBox7.Controls.Add(Me.GroupBox功率调试)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_gain_tx)
        Me.GroupBox7.Controls.Add(Me.GroupBox调试窄带)
        Me.GroupBox7.Controls.Add(Me.Label84)
        Me.GroupBox7.Controls.Add(Me.GroupBox6)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_voice_gain_tx)
        Me.GroupBox7.Controls.Add(Me.GroupBox调试宽带)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_voice_gain_rx)
        Me.GroupBox7.Controls.Add(Me.TextBoxSpread_MinBrand_1)
        Me.GroupBox7.Controls.Add(Me.Label82)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_pow_gain)
        Me.GroupBox7.Controls.Add(Me.ComboBoxSpread_Type_Mode)
        Me.GroupBox7.Controls.Add(Me.Label81)
        Me.GroupBox7.Controls.Add(Me.Label79)
        Me.GroupBox7.Controls.Add(Me.TextBoxSpread_MaxBrand_1)
        Me.GroupBox7.Controls.Add(Me.Label80)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_40H)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.NumericUpDownPA_G)
        Me.GroupBox10.Controls.Add(Me.Label156)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownMOD_G)
        Me.GroupBox10.Controls.Add(Me.Label155)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownTONE_G)
        Me.GroupBox10.Controls.Add(Me.Label154)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownFNG_RX)
        Me.GroupBox10.Controls.Add(Me.Label153)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownTX_G)
        Me.GroupBox10.Controls.Add(Me.Label152)
        Me.GroupBox10.Controls.Add(Me.Label151)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownFNG_TX)
        Me.GroupBox10.Controls.Add(Me.Label157)
        Me.GroupBox10.Controls.Add(Me.Label148)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownCOMP_CTRL_TX)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownCOMP_CTRL)
        Me.GroupBox10.Controls.Add(Me.Label149)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownCOMP_T)
        Me.GroupBox10.Controls.Add(Me.NumericUpDownVOC_CTRL)
        Me.GroupBox10.Controls.Add(Me.Label146)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub
End Class
