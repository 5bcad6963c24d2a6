' Declares the state of a Windows Forms window: a menu strip, tool strip and status strip, a
' serial port, a UI timer, open and save dialogs, tab pages full of text boxes, combo boxes, check
' boxes and numeric spinners, and two sets of grid columns. Every control is a Friend WithEvents
' field, so any method of the class can bind to its events through a Handles clause. Many controls
' come in mirrored sets: a _W/_N or 宽/窄 twin, an SQL1/SQL9 quartet, or a three-by-three power
' grid. A change to one member of such a set has a same-suffix partner declared nearby. After the
' controls sit plain fields: two pairs of Double frequency bounds, eight single-bit Byte masks, a
' channel count, fifty index fields numbered 0 to 49, and a VB Collection.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, VB wraps it in a property. Assigning a new MenuStrip
    ''' instance detaches Handles-clause handlers from the old object and attaches them to the new
    ''' one. The same holds for every WithEvents field below.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' These five items and the separator are independent fields. Which menu shows them is decided
    ''' by DropDownItems assignments, not by the order in which they are declared here.
    ''' </summary>
    Friend WithEvents 新建NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读频RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写频WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于TCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 通信端口CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite the MenuItem suffix, this field is a ToolStripComboBox. It is read through Text,
    ''' SelectedItem or SelectedIndex and raises SelectedIndexChanged rather than behaving like a
    ''' clickable menu entry. SelectedIndex is -1 while nothing is chosen.
    ''' </summary>
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' SerialPort raises DataReceived, ErrorReceived and PinChanged on a secondary thread, not the
    ''' UI thread. Any handler for them that touches the controls of this form must go through
    ''' Invoke or BeginInvoke. Open throws if the port name does not exist or the port is already
    ''' held by another handle.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' ToolStripButton1 to ToolStripButton5 are clickable buttons; together with ToolStripLabel1
    ''' and ToolStripLabel2 below, seven fields here are ToolStripButton.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel端口 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' For both file dialogs, FileName is meaningful only after ShowDialog returns DialogResult.OK.
    ''' On Cancel the property keeps whatever it held before, so reading it without checking the
    ''' result can reuse a previous path.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, and only while
    ''' Enabled is True; Interval is in milliseconds. A Tick handler may therefore touch controls
    ''' directly, but the window does not repaint or respond while the handler runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' ToolStripLabel1 and ToolStripLabel2 are declared as ToolStripButton, not ToolStripLabel.
    ''' Handle them by their declared type: they raise Click like the numbered buttons.
    ''' </summary>
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' TabPage3, 4, 2, 5 and 6 are declared out of numeric order. On screen, pages appear in the
    ''' order of their tab control's TabPages collection, not in field order or by the digits in
    ''' their names.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label密码 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' For this combo box and the others in the block, SelectedIndex is -1 until an item is chosen
    ''' or assigned. Code that maps an index to a stored value has to handle -1 as well as indexes
    ''' past a shortened Items list.
    ''' </summary>
    Friend WithEvents ComboBox差频方向 As System.Windows.Forms.ComboBox
    Friend WithEvents Label差频方向 As System.Windows.Forms.Label
    Friend WithEvents Label差频值 As System.Windows.Forms.Label
    Friend WithEvents TextBox差频值 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox扫描添加 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox繁忙禁发 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox发射功率 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox宽窄带 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox亚音频编码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox亚音频解码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ComboBox预载波时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDTMF As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBox倒频 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox调试窄带 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' The 窄 group and the 宽 group (from TextBox宽1750幅度 on) each hold four text boxes with the same
    ''' suffixes: 1750幅度, DTMF幅度, DCS频偏 and CTC频偏. Text is a String, so numeric use needs parsing
    ''' that copes with empty or non-numeric input; Integer.Parse throws on those, while TryParse
    ''' returns False.
    ''' </summary>
    Friend WithEvents TextBox窄1750幅度 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄DTMF幅度 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄DCS频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄CTC频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox调试宽带 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽1750幅度 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽DTMF幅度 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽DCS频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽CTC频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxVOX关闭阀值 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox发射最高电压 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox晶体偏差 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' 发射 and 待机 each get three boxes with the suffixes 低压, 1级 and 2级. They are declared in
    ''' different orders, so pair them by suffix, not by position.
    ''' </summary>
    Friend WithEvents TextBox发射2级 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox发射1级 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox发射低压 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox待机2级 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox待机1级 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox待机低压 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' VOX has only the two endpoint boxes, 1级 and 9级. The labels Label调试静噪等级9级 and Label调试静噪等级1级
    ''' declared just after belong by name to TextBox调试静噪等级9级 and 1级, which appear much further down
    ''' the list.
    ''' </summary>
    Friend WithEvents TextBox调试VOX等级9级 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox调试VOX等级1级 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label调试静噪等级9级 As System.Windows.Forms.Label
    Friend WithEvents Label调试静噪等级1级 As System.Windows.Forms.Label
    Friend WithEvents GroupBox功率调试 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Nine power boxes form a grid of three frequency rows (低频率, 中频率, 高频率) by three power columns
    ''' (低功率, 中功率, 高功率). Each row also has a row-key box named by the frequency alone. For example,
    ''' TextBox中频率高功率 is the cell at row TextBox中频率, column 高功率. The grid therefore has twelve boxes
    ''' in total, declared high row first.
    ''' </summary>
    Friend WithEvents TextBox高频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox低频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents Label低功率 As System.Windows.Forms.Label
    Friend WithEvents TextBox低频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents Label中功率 As System.Windows.Forms.Label
    Friend WithEvents TextBox低频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox低频率 As System.Windows.Forms.TextBox
    Friend WithEvents Label高功率 As System.Windows.Forms.Label
    Friend WithEvents Label功率调整频率 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox写频密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox确认新密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox显示写频密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Button密码修改 As System.Windows.Forms.Button
    Friend WithEvents Button读密码 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBoxMinFreqRang and TextBoxMaxFreqRang hold strings, while MinFreq and MaxFreq further
    ''' down are Double. Moving a value between them needs Double.Parse or TryParse, and the outcome
    ''' of parsing depends on the current culture's decimal separator.
    ''' </summary>
    Friend WithEvents TextBoxMinFreqRang As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMaxFreqRang As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal bounded by Minimum and Maximum, and assigning a value
    ''' outside that range throws ArgumentOutOfRangeException. With the default range of 0 to 100,
    ''' loading a stored byte of 200 directly throws unless Maximum was raised first. This holds for
    ''' every spinner in the class.
    ''' </summary>
    Friend WithEvents NumericUpDown_pga_gain As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_voice_gain_tx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_gain_tx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_pow_gain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_40H As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_41H_14BIT As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_voice_gain_rx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox频段1密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label频段1密码 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxChangeSTEPEn As System.Windows.Forms.CheckBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSpread_Type_Mode As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' There are two min/max pairs, _1 and _2, with _2 declared first. Each MinBrand box pairs with
    ''' the MaxBrand box carrying the same digit.
    ''' </summary>
    Friend WithEvents TextBoxSpread_MinBrand_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSpread_MaxBrand_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSpread_MinBrand_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSpread_MaxBrand_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents CheckBox写频快捷键Alt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox整机快捷键 As System.Windows.Forms.CheckBox
    Friend WithEvents 恢复出厂设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox频段2频率 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox频段号 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox频段2密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label频段2频率 As System.Windows.Forms.Label
    Friend WithEvents Label频段号 As System.Windows.Forms.Label
    ''' <summary>
    ''' The band fields follow two naming patterns: TextBox频段频率1 puts the digit last, while
    ''' TextBox频段2频率 puts it in the middle. TextBox频段1密码 is declared far above TextBox频段2密码. A
    ''' search on one stem will not find its partner.
    ''' </summary>
    Friend WithEvents TextBox频段频率1 As System.Windows.Forms.TextBox
    Friend WithEvents Label频段1频率 As System.Windows.Forms.Label
    Friend WithEvents ComboBox频段数 As System.Windows.Forms.ComboBox
    Friend WithEvents Label频段数 As System.Windows.Forms.Label
    Friend WithEvents Label频段2密码 As System.Windows.Forms.Label
    Friend WithEvents CheckBox中功率 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' There are two open thresholds and two close thresholds, one of each for 宽带 and 窄带. The 宽带
    ''' open box carries an extra 噪声 in its name (TextBox宽带噪声开启阀值), unlike its 窄带 counterpart.
    ''' </summary>
    Friend WithEvents TextBox窄带关闭阀值 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄带开启阀值 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox宽带关闭阀值 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽带噪声开启阀值 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox调试静噪等级9级 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox调试静噪等级1级 As System.Windows.Forms.TextBox
    Friend WithEvents Label调试静噪等级 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The eight _n spinners here and the eight _w spinners from NumericUpDownwnmodu_th_l_w on
    ''' mirror each other. Within each set the low and high fields use different stems: wnmodu_th_l
    ''' beside modu_th_h, and nnoise2_th_l beside noise2_th_h. A search for a shared stem misses
    ''' half of each pair.
    ''' </summary>
    Friend WithEvents NumericUpDownwnmodu_th_l_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownmodu_th_h_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownnnoise2_th_l_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownnoise2_th_h_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownrssi3_th_l_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownrssi3_th_h_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownpkdet_th_l_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownpkdet_th_h_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownwnmodu_th_l_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownmodu_th_h_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownnnoise2_th_l_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownnoise2_th_h_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownrssi3_th_l_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownrssi3_th_h_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownpkdet_th_l_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownpkdet_th_h_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' Two check boxes per suffix, sq_pkdet and sq_fm_modu, give four in all; Checked is a plain
    ''' Boolean unless ThreeState is turned on.
    ''' </summary>
    Friend WithEvents CheckBoxsq_pkdet_n As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxsq_fm_modu_n As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxsq_pkdet_w As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxsq_fm_modu_w As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1_Freq As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewComboBoxColumn accepts only values found in its Items or DataSource. A cell
    ''' Value outside that list raises the grid's DataError event when the cell is formatted; with
    ''' no handler attached, the grid shows its default error dialog. The same applies to every
    ''' combo column in the class.
    ''' </summary>
    Friend WithEvents Column1_W_RSSI As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column1_W_NOISE As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column1_N_RSSI As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column1_N_NOISE As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each set of SQL spinners spans {SQL1, SQL9} × {49H, NOISE} × {OPEN, SHUT}, eight fields per
    ''' set. The set here carries an _N suffix; the matching set further down has no suffix. For
    ''' example, NumericUpDown_SQL9_NOISE_SHUT_N mirrors NumericUpDown_SQL9_NOISE_SHUT.
    ''' </summary>
    Friend WithEvents NumericUpDown_SQL9_NOISE_SHUT_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_NOISE_OPEN_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_49H_SHUT_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_49H_OPEN_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_NOISE_SHUT_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_NOISE_OPEN_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_49H_SHUT_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_49H_OPEN_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_SQL9_NOISE_SHUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_NOISE_OPEN As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_49H_SHUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_49H_OPEN As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_SQL1_NOISE_SHUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_NOISE_OPEN As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_49H_SHUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_49H_OPEN As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Write_Range As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The AGC spinners come two per suffix, agc_thd and agc_target_pwr, for n and then w, making
    ''' four in all. Their labels run from Label96 down to Label93 in reverse order.
    ''' </summary>
    Friend WithEvents NumericUpDown_n_agc_thd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_n_agc_target_pwr As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_w_agc_thd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_w_agc_target_pwr As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    ''' <summary>
    ''' The deviation spinners cover {正常, 特1, 特2} × DEV_1 to DEV_5 for each of the _W and _N
    ''' suffixes. Each set holds fifteen fields and every _W name has an _N twin. For example,
    ''' NumericUpDown_特1_DEV_3_W mirrors NumericUpDown_特1_DEV_3_N. Declaration order within each row
    ''' is shuffled, so locate fields by name.
    ''' </summary>
    Friend WithEvents NumericUpDown_特2_DEV_5_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特2_DEV_4_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特2_DEV_3_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特2_DEV_1_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特2_DEV_2_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_5_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_4_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_1_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_3_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_2_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_正常_DEV_5_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_正常_DEV_4_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_正常_DEV_1_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_正常_DEV_3_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_正常_DEV_2_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' 窄 and 宽 each have three offset text boxes with matching suffixes (频偏, 4095MHZ频偏, 4550MHZ频偏),
    ''' 窄 declared first.
    ''' </summary>
    Friend WithEvents TextBox窄4550MHZ频偏 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox窄4095MHZ频偏 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox窄频偏 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox宽4550MHZ频偏 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox宽4095MHZ频偏 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox宽频偏 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_特2_DEV_5_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特2_DEV_4_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特2_DEV_3_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特2_DEV_1_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特2_DEV_2_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_5_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_4_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_1_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_3_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_特1_DEV_2_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_正常_DEV_5_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_正常_DEV_4_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_正常_DEV_1_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_正常_DEV_3_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_正常_DEV_2_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents ComboBox背光灯模式 As System.Windows.Forms.ComboBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents CheckBox开机密码 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox显示功率菜单 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox屏蔽菜单 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox频率模式开 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox倒频 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ComboBox宽窄带总设 is a separate control from ComboBox宽窄带 declared earlier, so changing one does
    ''' not change the other unless some handler copies the value.
    ''' </summary>
    Friend WithEvents ComboBox宽窄带总设 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox发射时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label发射时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox接收时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label接收时间 As System.Windows.Forms.Label
    Friend WithEvents TextBox_ANI_EndTx As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_HomeCH As System.Windows.Forms.ComboBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox组码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents ComboBox自动复位时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    ''' <summary>
    ''' These text boxes default to a MaxLength of 32767, so their length stays unlimited for
    ''' practical purposes unless MaxLength is set. Any fixed-width destination has to truncate or
    ''' reject longer input itself.
    ''' </summary>
    Friend WithEvents TextBox激活 As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents TextBox遥毙 As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents TextBox遥晕 As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDTMF工作状态 As System.Windows.Forms.ComboBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents CheckBox发送ANI As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_DKey As System.Windows.Forms.ComboBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_中间代码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_DTMF信令 As System.Windows.Forms.ComboBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_帧解码超时 As System.Windows.Forms.ComboBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_自动应答 As System.Windows.Forms.ComboBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextBox_紧急报警码 As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two check boxes share stems with ToolStripStatusLabel_出厂日期 and
    ''' ToolStripStatusLabel_投产日期 in the status-strip block. The status labels only display text and
    ''' raise no value-changed event of their own.
    ''' </summary>
    Friend WithEvents CheckBox_出厂日期 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_投产日期 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ToneChangEn As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_FRDispEn As System.Windows.Forms.CheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents TextBox_开机密码 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_对比度 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four combo boxes have same-stem grid columns further down (Column静噪模式, ColumnWhisper,
    ''' Column扰频, ColumnCompanding). Each pair is two independent controls with separate Items
    ''' lists.
    ''' </summary>
    Friend WithEvents ComboBox_静噪模式 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Whisper As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_扰频 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Companding As System.Windows.Forms.ComboBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_QuickCallID As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_ANIID As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_WhisperMICGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The thirteen spinners in this group use uppercase stems. Their labels, Label144 to Label156,
    ''' are numbered in a different order from the spinners, so match each label by layout, not by
    ''' number.
    ''' </summary>
    Friend WithEvents NumericUpDownVOC_CTRL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAAF_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSI_CTRL1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSI_CTRL0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFNG_RX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownTX_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownFNG_TX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCOMP_CTRL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCOMP_T As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownDAC_FS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownMOD_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownTONE_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPA_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label156 As System.Windows.Forms.Label
    ''' <summary>
    ''' Numbered status labels 1, 2 and 3 are interleaved with the three named date labels. Each
    ''' ToolStripStatusLabel is a ToolStripItem, not a Control, so Text set from a worker thread
    ''' bypasses the usual cross-thread check rather than being caught by it.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel_投产日期 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_出厂日期 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_最后编辑日期 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Of these nineteen columns, fourteen have a same-stem single control declared earlier, for
    ''' example Column扰频 and ComboBox_扰频, or ColumnANIID and TextBox_ANIID. The exceptions are
    ''' Column接收频率, Column发射频率, Column信道别名, Column别名 and ColumnDTMF码. The text columns hold whatever
    ''' the user types, so their values need parsing and range checks before use.
    ''' </summary>
    Friend WithEvents Column接收频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column发射频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column亚音频解码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column亚音频编码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column发射功率 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column宽窄带 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column繁忙禁发 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column扫描添加 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column倒频 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnCompanding As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column扰频 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnWhisper As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column静噪模式 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnDTMF As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnQuickCallID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnANIID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column信道别名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column别名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDTMF码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label157 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDownCOMP_CTRL_TX is declared here at the end, apart from NumericUpDownCOMP_CTRL in
    ''' the group above, so a search for the COMP_CTRL spinners must cover both places.
    ''' </summary>
    Friend WithEvents NumericUpDownCOMP_CTRL_TX As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' At class level, Dim declares a Private field, and a Double field starts at 0.0. Until
    ''' MinFreq and MaxFreq are assigned, a bound test of the form MinFreq &lt;= f &lt;= MaxFreq
    ''' passes only f = 0.
    ''' </summary>
    Dim MaxFreq As Double
    Dim MinFreq As Double

    ''' <summary>
    ''' This second pair of bounds is independent of MinFreq and MaxFreq and also starts at 0.0.
    ''' Assigning one pair never updates the other.
    ''' </summary>
    Dim SFTMaxFreq As Double
    Dim SFTMinFreq As Double

    ''' <summary>
    ''' F_Freq is the only Public field in this list, so any code holding a Form1 reference can read
    ''' or set it. It starts as False.
    ''' </summary>
    Public F_Freq As Boolean
    ''' <summary>
    ''' Each mask is 2 raised to the bit number: Bit0 = 1 up to Bit7 = 128. To test a bit, use (x
    ''' And Bit5) &lt;&gt; 0; to set it, x Or Bit5; to clear it, x And Not Bit5, where Not applied
    ''' to a Byte stays a Byte. For example, x = 44 (binary 00101100) has Bit2, Bit3 and Bit5 set,
    ''' and clearing Bit3 gives 36.
    ''' </summary>
    Private Bit0 As Byte = 1, Bit1 As Byte = 2, Bit2 As Byte = 4, Bit3 As Byte = 8, Bit4 As Byte = 16, Bit5 As Byte = 32, Bit6 As Byte = 64, Bit7 As Byte = 128
    ''' <summary>
    ''' CHSUM is the channel count: the rows of DataGridView1 and of the channel table in the
    ''' memory image and in a .dac file.
    ''' </summary>
    Private CHSUM As Integer = 199

    ''' <summary>
    ''' The fifty index fields from C_SCAN to C_SHORTCUT_HOMECH take the values 0 through 49 in
    ''' declaration order, each value used once. An array indexed by them needs an upper bound of
    ''' 49, and C_SCN = 23 selects the 24th slot. Similar names such as C_SCAN, C_SCN, C_CTSCAN and
    ''' C_SHORTCUT_SCAN, or C_NAME and C_NAM, are distinct slots. A new index should take 50,
    ''' because reusing a value makes two names share one slot.
    ''' </summary>
    Private C_SCAN As Integer = 0
    Private C_TOT As Integer = 1
    Private C_VOX As Integer = 2
    Private C_CAL As Integer = 3
    Private C_ROG As Integer = 4
    Private C_BEP As Integer = 5
    Private C_KY As Integer = 6
    Private C_MEM As Integer = 7
    Private C_LED As Integer = 8
    Private C_POW As Integer = 9
    Private C_APO As Integer = 10
    Private C_CTSCAN As Integer = 11
    Private C_DCSCAN As Integer = 12
    Private C_SQL As Integer = 13
    Private C_SAV As Integer = 14
    Private C_MODE As Integer = 15
    Private C_C As Integer = 16
    Private C_R As Integer = 17
    Private C_T As Integer = 18
    Private C_OFFSET As Integer = 19
    Private C_SFT As Integer = 20
    Private C_STEP As Integer = 21
    Private C_FMR As Integer = 22
    Private C_SCN As Integer = 23
    Private C_NAME As Integer = 24
    Private C_NAM As Integer = 25
    Private C_PRI As Integer = 26
    Private C_ANI As Integer = 27
    Private C_BUS As Integer = 28
    Private C_NW As Integer = 29
    Private C_VOXDEY As Integer = 30
    Private C_STE As Integer = 31
    Private C_SCR As Integer = 32
    Private C_DTMF As Integer = 33
    Private C_SQMOD As Integer = 34
    Private C_LIGHT As Integer = 35
    Private C_HomeCH As Integer = 36
    Private C_COMP As Integer = 37
    Private C_WHISPER As Integer = 38
    Private C_CallList As Integer = 39
    Private C_QuickCallID As Integer = 40
    Private C_SHORTCUT_DIS As Integer = 41
    Private C_SHORTCUT_FM As Integer = 42
    Private C_SHORTCUT_R As Integer = 43
    Private C_SHORTCUT_SCAN As Integer = 44
    Private C_SHORTCUT_SAVECH As Integer = 45
    Private C_SHORTCUT_MEM As Integer = 46
    Private C_SHORTCUT_LOCK As Integer = 47
    Private C_SHORTCUT_DTMFCALL As Integer = 48
    Private C_SHORTCUT_HOMECH As Integer = 49

    ''' <summary>
    ''' MyCollections is a Microsoft.VisualBasic.Collection and stays Nothing until it is assigned a
    ''' New instance. Its Item indexes start at 1, not 0. Adding a second entry under a key that is
    ''' already present throws ArgumentException.
    ''' </summary>
    Private MyCollections As Collection

End Class
